' Each calculation turns values typed into successive input boxes into one result shown in a
' message box. Every calculation has its own event handler, nothing is kept between clicks, and
' the handlers can run in any order. The area, profile thickness, speed, pull and wing loading
' formulas are attached to the form's buttons through Handles clauses. The cable, glow plug,
' propeller, engine size and tank suggestions are in Form2. Each InputBox string is read as a
' number in the current culture; an empty answer from Cancel or any other text ends the
' calculation without a message.
Public Class lien2


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Only shows a notice in a message box; nothing here opens the address in a browser.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lien.LinkClicked
        MsgBox("Tous droits réservés http://site-perso.example")
    End Sub

    Private Sub Label1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim longueurcable As Double
        If Not Double.TryParse(InputBox("Longueur de vos câbles, en mètres"), longueurcable) Then Exit Sub
        Dim vitessem As Double
        Dim vitesseh As Double
        Dim tempsdevol As Double
        If Not Double.TryParse(InputBox("Temps de vol, en minutes"), tempsdevol) Then Exit Sub
        Dim Tours As Double
        If Not Double.TryParse(InputBox("Nombre de tours"), Tours) Then Exit Sub
        ' Speed in m/s is the lap length (6.28 × line length, about 2π × radius) times laps,
        ' divided by flight seconds, and km/h is that times 3.6. For example, 15 m lines, 3
        ' minutes and 20 laps give 1884 / 180 ≈ 10.47 m/s and 37.68 km/h. A time of 0 gives Double
        ' infinity rather than an exception.
        vitessem = ((6.28 * longueurcable * Tours) / (tempsdevol * 60))
        vitesseh = (vitessem * 0.001 * 3600)
        MsgBox("Votre vitesse de vol est de  " & vitessem & " m/s  et  " & vitesseh & " km/h")

    End Sub



    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim longueurcable As Double
        If Not Double.TryParse(InputBox("Longueur de vos câbles, en mètres"), longueurcable) Then Exit Sub
        Dim Vitesse As Double
        If Not Double.TryParse(InputBox("Vitesse de l'avion, en m/s (peut être calculer précédemment"), Vitesse) Then Exit Sub
        Dim masse As Double
        If Not Double.TryParse(InputBox("Masse de l'avion, en kg"), masse) Then Exit Sub
        Dim traction As Double
        ' Pull is m·v²/r with the line length as the radius: 1 kg at 20 m/s on 16 m lines gives
        ' 25. A line length of 0 yields infinity.
        traction = masse * Vitesse * Vitesse / longueurcable
        MsgBox("Votre avion tire  " & traction & "  kg.s")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim span As Double
        Dim cordemax As Double
        Dim cordemin As Double
        Dim surface As Double
        If Not Double.TryParse(InputBox("Envergure de votre avion, en cm"), span) Then Exit Sub
        If Not Double.TryParse(InputBox("Corde maximum (largeur maximum), en cm"), cordemax) Then Exit Sub
        If Not Double.TryParse(InputBox("Corde minimum (largeur minimum) en cm"), cordemin) Then Exit Sub
        ' Treats the wing as a trapezoid, span × mean chord: a 100 cm span with 25 and 15 cm
        ' chords gives 2000 cm².
        surface = span * ((cordemax + cordemin) / 2)
        MsgBox("Surface d'aile :  " & surface & "  cm²")
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim cordemax As Double
        Dim cordemin As Double
        Dim epaisseur As Double
        If Not Double.TryParse(InputBox("Corde maximum (largeur maximum), en cm"), cordemax) Then Exit Sub
        If Not Double.TryParse(InputBox("Corde minimum (largeur minimum) en cm"), cordemin) Then Exit Sub
        ' Thickness is 19.5 % of the mean chord: 25 and 15 cm chords give 0.195 × 20 = 3.9 cm.
        epaisseur = 0.195 * ((cordemax + cordemin) / 2)
        MsgBox("L'épaisseur du profil doit être de  " & epaisseur & "  cm")
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)

    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shows Form2's default instance without hiding this form.
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Runs on a click of either Label1 or Button3; it uses the same trapezoid formula as the wing,
    ''' and only the prompt and message differ.
    ''' </summary>
    Private Sub Label1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click, Button3.Click
        Dim span As Double
        Dim cordemax As Double
        Dim cordemin As Double
        Dim surface As Double
        If Not Double.TryParse(InputBox("Envergure de votre stabilisateur, en cm"), span) Then Exit Sub
        If Not Double.TryParse(InputBox("Corde maximum (largeur maximum), en cm"), cordemax) Then Exit Sub
        If Not Double.TryParse(InputBox("Corde minimum (largeur minimum) en cm"), cordemin) Then Exit Sub
        surface = span * ((cordemax + cordemin) / 2)
        MsgBox("Surface du stabilisateur :  " & surface & "  cm²")
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim longueur As Double
        Dim hauteurmax As Double
        Dim largeur As Double
        Dim surface As Double
        If Not Double.TryParse(InputBox("Longueur du fuselage, en cm"), longueur) Then Exit Sub
        If Not Double.TryParse(InputBox("Hauteur maximum (hauteur maximum), en cm"), hauteurmax) Then Exit Sub
        If Not Double.TryParse(InputBox("Largeur (largeur minimum) en cm"), largeur) Then Exit Sub
        ' Multiplies length by the sum of height and width, scales by 0.95 and 0.75, then doubles:
        ' 60, 10 and 6 cm give 2 × 960 × 0.7125 = 1368 cm².
        surface = 2 * (longueur * (hauteurmax + largeur) * 0.95 * 0.75)
        MsgBox("Surface du fuselage :  " & surface & "  cm²")
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim span As Double
        Dim cordemax As Double
        Dim cordemin As Double
        Dim charge As Double
        If Not Double.TryParse(InputBox("Envergure de votre avion, en cm"), span) Then Exit Sub
        If Not Double.TryParse(InputBox("Corde maximum (largeur maximum), en cm"), cordemax) Then Exit Sub
        If Not Double.TryParse(InputBox("Corde minimum (largeur minimum) en cm"), cordemin) Then Exit Sub
        ' Wing area in cm² divided by 100 gives dm², and each dm² counts as 60 g. A 100 cm span
        ' with 25 and 15 cm chords gives 20 dm² and 1200 g.
        charge = span * ((cordemax + cordemin) / 200) * 60
        MsgBox("Charge alaire :  " & charge & "  g")
    End Sub

    ''' <summary>
    ''' Form3 is shown before this form is hidden, so a window stays visible throughout. Hiding
    ''' rather than closing keeps this instance loaded so it can be shown again.
    ''' </summary>
    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Form3.Show()
        Me.Hide()
    End Sub
End Class
