' The electric motor window: no calculation yet, only the way back to the start window.
Public Class Form4

    ''' <summary>
    ''' Form3 is shown before this form is hidden, as in lien2.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form3.Show()
        Me.Hide()
    End Sub
End Class
