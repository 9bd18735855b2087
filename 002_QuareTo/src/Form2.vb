' The thermal engine window: each suggestion turns the typed engine size into an advice shown in
' a message box. They are plain threshold ladders, and each InputBox string is read as a number
' in the current culture and stored in the declared numeric type; an empty answer from Cancel or
' any other text ends the suggestion without a message.
Public Class Form2

    ''' <summary>
    ''' Engines of 3 cc or more get 17 m lines and anything smaller gets 14 m; for example, 2.5
    ''' gives 14.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim cyl As Double
        If Not Double.TryParse(InputBox("Votre cylindrée en cc, exemple 3,5"), cyl) Then Exit Sub

        Dim longueurcable As Double
        If cyl >= 3 Then
            longueurcable = 17
        Else : longueurcable = 14
        End If
        MsgBox("La longueur de câble conseillé est  " & longueurcable & " m")
    End Sub

    ''' <summary>
    ''' Branches are tested top down, so the first upper bound the size fits picks the plug. Because
    ''' bougie is Integer, the typed size is rounded on conversion: 3,5 becomes 4 (rounding half to
    ''' even) and lands in the "&lt;= 6" branch.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim bougie As Integer
        If Not Double.TryParse(InputBox("Cylindrée en cc, exemple : 3,5"), bougie) Then Exit Sub
        Dim type As String
        If bougie <= 2 Then
            type = "R1 Extra Hot ou OS A3 ou Enya n°3"
        ElseIf bougie <= 3.5 Then
            type = "R2 Hot"
        ElseIf bougie <= 6 Then
            type = "R3 Medium ou OS n°8 ou Enya n°4"
        ElseIf bougie <= 10 Then
            type = "R4 Cold ou OS A5"
        ElseIf bougie <= 13 Then
            type = "R6 Cold Nitro ou OS R5"
        ElseIf bougie <= 15 Then
            type = "R7 Cold Nitro"
        ElseIf bougie <= 30 Then
            type = "R8 Cold Nitro ou Enya n°6"
        Else
            type = "Non répertorié"
        End If
        MsgBox("Votre bougie conseillée est  " & type)
    End Sub

    ''' <summary>
    ''' A ladder of strict upper bounds where the first match wins; the typed size is first rounded
    ''' to a whole number, so 5 gives 9*6 and 7 gives 8*13.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim helice As Integer
        If Not Double.TryParse(InputBox("Cylindrée en cc, exemple : 3,5"), helice) Then Exit Sub
        Dim type As String
        If helice < 1.76 Then
            type = "6*3"
        ElseIf helice < 2.49 Then
            type = "8*4"
        ElseIf helice = 2.49 Then
            type = "8*6"
        ElseIf helice < 4 Then
            type = "9*5"
        ElseIf helice < 5.5 Then
            type = "9*6"
        ElseIf helice < 6.5 Then
            type = "10*5 ou 10*6 (10*6 conseillé)"
        ElseIf helice < 10 Then
            type = "8*13"
        Else
            type = "Non répertorié"
        End If
        MsgBox("Votre hélice conseillée est  " & type)

    End Sub

    ''' <summary>
    ''' Exact lookup from the maker's size, typed without the leading "0.", to cc; only the ten
    ''' listed whole numbers match, so 40 gives 6.49 cc and 41 falls through to the not-listed
    ''' message.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim cylindree As Integer
        If Not Double.TryParse(InputBox("Taper votre cylindrée constructeur,exemple : 0.40 doit se noter 40"), cylindree) Then Exit Sub
        Dim type As String
        If cylindree = 10 Then
            type = "1.76 cc"
        ElseIf cylindree = 15 Then
            type = "2.49 cc"
        ElseIf cylindree = 25 Then
            type = "4.07 cc"
        ElseIf cylindree = 32 Then
            type = "5.32 cc"
        ElseIf cylindree = 35 Then
            type = "5.77 cc"
        ElseIf cylindree = 40 Then
            type = "6.49 cc"
        ElseIf cylindree = 46 Then
            type = "7.64 cc"
        ElseIf cylindree = 55 Then
            type = "8.93 cc"
        ElseIf cylindree = 61 Then
            type = "9.95 cc"
        ElseIf cylindree = 75 Then
            type = "12.29 cc"
        Else
            type = "Non répertorié"
        End If

        MsgBox("Votre cylindrée est de  " & type)
    End Sub

    ''' <summary>
    ''' Maps engine size to tank volume. The size is rounded to a whole number, so 2,5 becomes 2
    ''' (half to even) and returns 30 cc; sizes over 10 get a message asking the user to round.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim cylindree As Integer

        If Not Double.TryParse(InputBox("Taper votre cylindrée, exemple : 2,5 "), cylindree) Then Exit Sub
        Dim type As String
        If cylindree <= 2 Then
            type = "30 cc"
        ElseIf cylindree <= 2.5 Then
            type = "40 cc"
        ElseIf cylindree <= 4 Then
            type = "55 cc"
        ElseIf cylindree <= 6 Then
            type = "80 ~ 90 cc"
        ElseIf cylindree <= 8 Then
            type = "100 ~ 110 cc"
        ElseIf cylindree <= 10 Then
            type = "130 cc"
        Else
            type = "Non répertorié, veuillez arrondir votre cylindrée"
        End If

        MsgBox("La taille de votre réservoir devrait être de  " & type)

    End Sub

    ''' <summary>
    ''' Form3 is shown before this form is hidden, as in lien2.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form3.Show()
        Me.Hide()
    End Sub
End Class
