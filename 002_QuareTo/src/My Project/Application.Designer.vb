Namespace My
    ' Start of the program: My.Application opens Form3 ("ZALMELIX Démarrage") as its main window.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.QuareTo.Form3
        End Sub
    End Class
End Namespace
