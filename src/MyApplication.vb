Namespace My

    ' The program starts with the main window, Form1.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.DalneFen.Form1
        End Sub
    End Class

End Namespace
