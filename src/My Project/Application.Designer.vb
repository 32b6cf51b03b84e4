Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Wii_Unscrambler_GUI.Form1
        End Sub
    End Class
End Namespace
