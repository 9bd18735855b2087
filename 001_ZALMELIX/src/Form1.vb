Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim cylindree As Double
        Dim taille As Double
        ' InputBox returns a String; Cancel or non-numeric input ends the click without a message.
        If Not Double.TryParse(InputBox("Votre cylindrée"), cylindree) Then Exit Sub

        ' Exactly 3 gets size 17.
        If cylindree >= 3 Then
            taille = 17
        Else
            taille = 14
        End If

        MsgBox("Votre cylindrée est " & taille & " m", MsgBoxStyle.OkOnly)
    End Sub
End Class
