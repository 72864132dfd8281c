Public Class frm_Resistors
    ''' <summary>
    ''' End stops the process at once, so form Closing and FormClosing handlers do not run.
    ''' </summary>
    Private Sub cmd_Quit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Quit.Click
        End 'Quit the program
    End Sub

    Private Sub cmd_calc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_calc.Click
        Dim n1 As Integer, n2 As Integer, n3 As Integer, rtotal As Decimal, tolerance As Decimal
        Dim resistance_min As Decimal, resistance_max As Decimal
        'Check what number the third band is. Depending whether it is (none) or a value, calculate the
        'multipliers for the two bands and for use in calculating the resistance
        If combo_band3.SelectedItem = "(None)" Then
            ' With no third digit, band 1 is the tens digit and band 2 the units. n3 stays 0, so
            ' band 3 adds nothing.
            n1 = 10
            n2 = 1
        Else
            ' With three digit bands, they weigh 100, 10 and 1. For example, Brown, Black, Black,
            ' Red gives 100 * 100 = 10000 Ohms.
            n1 = 100
            n2 = 10
            n3 = 1
        End If
        'Calculate the resistance of the resistor depending on which colour was selected for the first band
        'The values are multiplied by values that depend on which colour was selected in the third band
        If combo_band1.SelectedItem = "Black" Then
            rtotal += 0 * n1
        ElseIf combo_band1.SelectedItem = "Brown" Then
            rtotal += 1 * n1
        ElseIf combo_band1.SelectedItem = "Red" Then
            rtotal += 2 * n1
        ElseIf combo_band1.SelectedItem = "Orange" Then
            rtotal += 3 * n1
        ElseIf combo_band1.SelectedItem = "Yellow" Then
            rtotal += 4 * n1
        ElseIf combo_band1.SelectedItem = "Green" Then
            rtotal += 5 * n1
        ElseIf combo_band1.SelectedItem = "Blue" Then
            rtotal += 6 * n1
        ElseIf combo_band1.SelectedItem = "Violet" Then
            rtotal += 7 * n1
        ElseIf combo_band1.SelectedItem = "Grey" Then
            rtotal += 8 * n1
        ElseIf combo_band1.SelectedItem = "White" Then
            rtotal += 9 * n1
        Else
            ' The message does not end the calculation. This band adds 0, and the labels are still
            ' updated afterwards.
            MsgBox("Please select a colour for the 1st box.", 0, "Processing Error")
        End If
        'Calculate the resistance of the resistor depending on which colour was selected for the second band
        'The values are multiplied by values that depend on which colour was selected in the third band
        If combo_band2.SelectedItem = "Black" Then
            rtotal += 0 * n2
        ElseIf combo_band2.SelectedItem = "Brown" Then
            rtotal += 1 * n2
        ElseIf combo_band2.SelectedItem = "Red" Then
            rtotal += 2 * n2
        ElseIf combo_band2.SelectedItem = "Orange" Then
            rtotal += 3 * n2
        ElseIf combo_band2.SelectedItem = "Yellow" Then
            rtotal += 4 * n2
        ElseIf combo_band2.SelectedItem = "Green" Then
            rtotal += 5 * n2
        ElseIf combo_band2.SelectedItem = "Blue" Then
            rtotal += 6 * n2
        ElseIf combo_band2.SelectedItem = "Violet" Then
            rtotal += 7 * n2
        ElseIf combo_band2.SelectedItem = "Grey" Then
            rtotal += 8 * n2
        ElseIf combo_band2.SelectedItem = "White" Then
            rtotal += 9 * n2
        Else
            MsgBox("Please select a colour for the 2nd box.", 0, "Processing Error")
        End If
        'If third band is a digit, add to the resistance depending on the colour selected
        'The values are multiplied by values that depend on which colour was selected in the third band
        If combo_band3.SelectedItem = "Black" Then
            rtotal += 0 * n3
        ElseIf combo_band3.SelectedItem = "Brown" Then
            rtotal += 1 * n3
        ElseIf combo_band3.SelectedItem = "Red" Then
            rtotal += 2 * n3
        ElseIf combo_band3.SelectedItem = "Orange" Then
            rtotal += 3 * n3
        ElseIf combo_band3.SelectedItem = "Yellow" Then
            rtotal += 4 * n3
        ElseIf combo_band3.SelectedItem = "Green" Then
            rtotal += 5 * n3
        ElseIf combo_band3.SelectedItem = "Blue" Then
            rtotal += 6 * n3
        ElseIf combo_band3.SelectedItem = "Violet" Then
            rtotal += 7 * n3
        ElseIf combo_band3.SelectedItem = "Grey" Then
            rtotal += 8 * n3
        ElseIf combo_band3.SelectedItem = "White" Then
            rtotal += 9 * n3
        ElseIf combo_band3.SelectedItem = "(None)" Then
            'empty branch to skip next else statement
        Else
            MsgBox("Please select a colour for the 3rd box.", 0, "Processing Error")
        End If
        'Multiply total resistance depending on the colour of the 4th band
        If combo_band4.SelectedItem = "Black" Then
            ' The band 4 multiplier must be applied after all digit bands have been summed. For
            ' example, Red, Violet, (None), Orange gives (2*10 + 7) * 1000 = 27000 Ohms.
            rtotal *= 1
        ElseIf combo_band4.SelectedItem = "Brown" Then
            rtotal *= 10
        ElseIf combo_band4.SelectedItem = "Red" Then
            rtotal *= 100
        ElseIf combo_band4.SelectedItem = "Orange" Then
            rtotal *= 1000
        ElseIf combo_band4.SelectedItem = "Yellow" Then
            rtotal *= 10000
        ElseIf combo_band4.SelectedItem = "Green" Then
            rtotal *= 100000
        ElseIf combo_band4.SelectedItem = "Blue" Then
            rtotal *= 1000000
        ElseIf combo_band4.SelectedItem = "Silver" Then
            ' Silver and Gold divide instead of multiply. For example, Yellow, Violet, (None),
            ' Gold gives 47 * 0.1 = 4.7 Ohms.
            rtotal *= 0.01
        ElseIf combo_band4.SelectedItem = "Gold" Then
            rtotal *= 0.1
        Else
            MsgBox("Please select a colour for the 4th box.", 0, "Processing Error")
        End If
        'Set the tolerance depending on the 5th band colour
        If combo_band5.SelectedItem = "Silver" Then
            ' Tolerance is a fraction of the nominal value, not a percentage. (None) is taken as
            ' 0.2, i.e. 20%.
            tolerance = 0.1
        ElseIf combo_band5.SelectedItem = "Gold" Then
            tolerance = 0.05
        ElseIf combo_band5.SelectedItem = "Brown" Then
            tolerance = 0.01
        ElseIf combo_band5.SelectedItem = "(None)" Then
            tolerance = 0.2
        Else
            MsgBox("Please select a colour for the 5st box.", 0, "Processing Error")
        End If
        'Use tolerance to calculate maximum and minimum range of resistance
        resistance_max = rtotal * (1 + tolerance)
        ' For example, 27000 Ohms with Gold (0.05) gives a maximum of 28350 and a minimum of
        ' 25650.
        resistance_min = rtotal * (1 - tolerance)
        'Display the calculated values in the labels
        lbl_resistance.Text = rtotal & " Ohms"
        lbl_max.Text = resistance_max & " Ohms"
        lbl_Min.Text = resistance_min & " Ohms"
    End Sub

    ''' <summary>
    ''' The designer gives these labels the text "0". This handler adds the unit before the first
    ''' calculation.
    ''' </summary>
    Private Sub frm_Resistors_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Set out what the labels will say when the form first loads
        lbl_max.Text = "0 Ohms"
        lbl_Min.Text = "0 Ohms"
        lbl_resistance.Text = "0 Ohms"
    End Sub

    Private Sub QuitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitToolStripMenuItem.Click
        'Exit the program
        End
    End Sub

    Private Sub cmd_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Reset.Click
        'Reset the comboboxes and the labels
        combo_band1.SelectedItem = "(None)"
        combo_band2.SelectedItem = "(None)"
        combo_band3.SelectedItem = "(None)"
        combo_band4.SelectedItem = "(None)"
        combo_band5.SelectedItem = "(None)"
        lbl_max.Text = "0 Ohms"
        lbl_Min.Text = "0 Ohms"
        lbl_resistance.Text = "0 Ohms"
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        'Show the about form when the About button is clicked. 
        frm_about.Show()
    End Sub
End Class
