Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Resistance_Calculator.frm_Resistors
        End Sub
    End Class
End Namespace
