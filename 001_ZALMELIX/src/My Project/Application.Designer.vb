Namespace My
    ' Start of the program: My.Application opens Form1 as its main window.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ZALMELIX.Form1
        End Sub
    End Class
End Namespace
