<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Resistors
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Resistors))
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmd_Reset = New System.Windows.Forms.Button()
        Me.lbl_Min = New System.Windows.Forms.Label()
        Me.lbl_max = New System.Windows.Forms.Label()
        Me.cmd_calc = New System.Windows.Forms.Button()
        Me.cmd_Quit = New System.Windows.Forms.Button()
        Me.lbl_resistance = New System.Windows.Forms.Label()
        Me.combo_band5 = New System.Windows.Forms.ComboBox()
        Me.combo_band4 = New System.Windows.Forms.ComboBox()
        Me.combo_band3 = New System.Windows.Forms.ComboBox()
        Me.combo_band2 = New System.Windows.Forms.ComboBox()
        Me.combo_band1 = New System.Windows.Forms.ComboBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(93, 118)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 17)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "Maximum Resistance:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(93, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 17)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = " Minimum Resistance:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(155, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 17)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Resistance:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmd_Reset
        '
        Me.cmd_Reset.Location = New System.Drawing.Point(12, 86)
        Me.cmd_Reset.Name = "cmd_Reset"
        Me.cmd_Reset.Size = New System.Drawing.Size(75, 23)
        Me.cmd_Reset.TabIndex = 7
        Me.cmd_Reset.Text = "&Reset"
        Me.cmd_Reset.UseVisualStyleBackColor = True
        '
        'lbl_Min
        '
        Me.lbl_Min.AutoSize = True
        Me.lbl_Min.Location = New System.Drawing.Point(243, 89)
        Me.lbl_Min.Name = "lbl_Min"
        Me.lbl_Min.Size = New System.Drawing.Size(16, 17)
        Me.lbl_Min.TabIndex = 24
        Me.lbl_Min.Text = "0"
        '
        'lbl_max
        '
        Me.lbl_max.AutoSize = True
        Me.lbl_max.Location = New System.Drawing.Point(243, 118)
        Me.lbl_max.Name = "lbl_max"
        Me.lbl_max.Size = New System.Drawing.Size(16, 17)
        Me.lbl_max.TabIndex = 23
        Me.lbl_max.Text = "0"
        '
        'cmd_calc
        '
        Me.cmd_calc.Location = New System.Drawing.Point(12, 57)
        Me.cmd_calc.Name = "cmd_calc"
        Me.cmd_calc.Size = New System.Drawing.Size(75, 23)
        Me.cmd_calc.TabIndex = 6
        Me.cmd_calc.Text = "&Calculate"
        Me.cmd_calc.UseVisualStyleBackColor = True
        '
        'cmd_Quit
        '
        Me.cmd_Quit.Location = New System.Drawing.Point(12, 115)
        Me.cmd_Quit.Name = "cmd_Quit"
        Me.cmd_Quit.Size = New System.Drawing.Size(75, 23)
        Me.cmd_Quit.TabIndex = 8
        Me.cmd_Quit.Text = "&Quit"
        Me.cmd_Quit.UseVisualStyleBackColor = True
        '
        'lbl_resistance
        '
        Me.lbl_resistance.AutoSize = True
        Me.lbl_resistance.Location = New System.Drawing.Point(243, 60)
        Me.lbl_resistance.Name = "lbl_resistance"
        Me.lbl_resistance.Size = New System.Drawing.Size(16, 17)
        Me.lbl_resistance.TabIndex = 20
        Me.lbl_resistance.Text = "0"
        '
        'combo_band5
        '
        Me.combo_band5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.combo_band5.FormattingEnabled = True
        Me.combo_band5.Items.AddRange(New Object() {"(None)", "Silver", "Gold", "Brown"})
        Me.combo_band5.Location = New System.Drawing.Point(392, 27)
        Me.combo_band5.MaxDropDownItems = 11
        Me.combo_band5.Name = "combo_band5"
        Me.combo_band5.Size = New System.Drawing.Size(89, 24)
        Me.combo_band5.TabIndex = 5
        Me.combo_band5.Text = "(None)"
        '
        'combo_band4
        '
        Me.combo_band4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.combo_band4.FormattingEnabled = True
        Me.combo_band4.Items.AddRange(New Object() {"(None)", "Black", "Brown", "Red", "Orange", "Yellow", "Green", "Blue", "Silver", "Gold"})
        Me.combo_band4.Location = New System.Drawing.Point(297, 27)
        Me.combo_band4.MaxDropDownItems = 11
        Me.combo_band4.Name = "combo_band4"
        Me.combo_band4.Size = New System.Drawing.Size(89, 24)
        Me.combo_band4.TabIndex = 4
        Me.combo_band4.Text = "(None)"
        '
        'combo_band3
        '
        Me.combo_band3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.combo_band3.FormattingEnabled = True
        Me.combo_band3.Items.AddRange(New Object() {"(None)", "Black", "Brown", "Red", "Orange", "Yellow", "Green", "Blue", "Violet", "Grey", "White"})
        Me.combo_band3.Location = New System.Drawing.Point(202, 27)
        Me.combo_band3.MaxDropDownItems = 11
        Me.combo_band3.Name = "combo_band3"
        Me.combo_band3.Size = New System.Drawing.Size(89, 24)
        Me.combo_band3.TabIndex = 3
        Me.combo_band3.Text = "(None)"
        '
        'combo_band2
        '
        Me.combo_band2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.combo_band2.FormattingEnabled = True
        Me.combo_band2.Items.AddRange(New Object() {"(None)", "Black", "Brown", "Red", "Orange", "Yellow", "Green", "Blue", "Violet", "Grey", "White"})
        Me.combo_band2.Location = New System.Drawing.Point(107, 27)
        Me.combo_band2.MaxDropDownItems = 11
        Me.combo_band2.Name = "combo_band2"
        Me.combo_band2.Size = New System.Drawing.Size(89, 24)
        Me.combo_band2.TabIndex = 2
        Me.combo_band2.Text = "(None)"
        '
        'combo_band1
        '
        Me.combo_band1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.combo_band1.FormattingEnabled = True
        Me.combo_band1.Items.AddRange(New Object() {"(None)", "Black", "Brown", "Red", "Orange", "Yellow", "Green", "Blue", "Violet", "Grey", "White"})
        Me.combo_band1.Location = New System.Drawing.Point(12, 27)
        Me.combo_band1.MaxDropDownItems = 11
        Me.combo_band1.Name = "combo_band1"
        Me.combo_band1.Size = New System.Drawing.Size(89, 24)
        Me.combo_band1.TabIndex = 1
        Me.combo_band1.Text = "(None)"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(486, 26)
        Me.MenuStrip1.TabIndex = 29
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(40, 22)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'QuitToolStripMenuItem
        '
        Me.QuitToolStripMenuItem.Name = "QuitToolStripMenuItem"
        Me.QuitToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.QuitToolStripMenuItem.Text = "&Quit"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(58, 22)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'frm_Resistors
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(486, 145)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmd_Reset)
        Me.Controls.Add(Me.lbl_Min)
        Me.Controls.Add(Me.lbl_max)
        Me.Controls.Add(Me.cmd_calc)
        Me.Controls.Add(Me.cmd_Quit)
        Me.Controls.Add(Me.lbl_resistance)
        Me.Controls.Add(Me.combo_band5)
        Me.Controls.Add(Me.combo_band4)
        Me.Controls.Add(Me.combo_band3)
        Me.Controls.Add(Me.combo_band2)
        Me.Controls.Add(Me.combo_band1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "frm_Resistors"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Resistance Calculator"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmd_Reset As System.Windows.Forms.Button
    Friend WithEvents lbl_Min As System.Windows.Forms.Label
    Friend WithEvents lbl_max As System.Windows.Forms.Label
    Friend WithEvents cmd_calc As System.Windows.Forms.Button
    Friend WithEvents cmd_Quit As System.Windows.Forms.Button
    Friend WithEvents lbl_resistance As System.Windows.Forms.Label
    Friend WithEvents combo_band5 As System.Windows.Forms.ComboBox
    Friend WithEvents combo_band4 As System.Windows.Forms.ComboBox
    Friend WithEvents combo_band3 As System.Windows.Forms.ComboBox
    Friend WithEvents combo_band2 As System.Windows.Forms.ComboBox
    Friend WithEvents combo_band1 As System.Windows.Forms.ComboBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
