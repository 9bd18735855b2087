' Every test starts at the start window, opens a section through its button as the user does,
' and goes back to the start window through the section's "Retour au menu" button.
Public Class QuareToTests
    Private Shared ReadOnly Program As Reflection.Assembly = GetType(QuareTo.Form3).Assembly
    Private ReadOnly Form3 As Form = MainWindow(Program)

    Private Function InSection(open As String, name As String, back As String, job As Func(Of Form, String)) As String
        Click(Form3, open)
        Dim section = Window(Program, name)
        Try
            Return job(section)
        Finally
            Click(section, back)
        End Try
    End Function

    <TestCase("Button1", "lien2", "Button5")>
    <TestCase("Button2", "Form2", "Button2")>
    <TestCase("Button3", "Form4", "Button1")>
    Public Sub SectionsOpenFromStartAndReturnToIt(open As String, name As String, back As String)
        Click(Form3, open)
        Dim section = Window(Program, name)
        Assert.True(Shown(section) And Not Shown(Form3))
        Click(section, back)
        Assert.True(Shown(Form3) And Not Shown(section))
    End Sub

    <TestCase("Button2", "Surface d'aile :  2000  cm²", "100", "25", "15")>
    <TestCase("Button1", "Surface du fuselage :  1368  cm²", "60", "10", "6")>
    <TestCase("Button3", "Surface du stabilisateur :  2000  cm²", "100", "25", "15")>
    <TestCase("Label1", "Surface du stabilisateur :  2000  cm²", "100", "25", "15")>
    <TestCase("Button4", "Charge alaire :  1200  g", "100", "25", "15")>
    <TestCase("Button6", "Votre vitesse de vol est de  10,4666666666667 m/s  et  37,68 km/h", "15", "3", "20")>
    <TestCase("Button9", "L'épaisseur du profil doit être de  3,9  cm", "25", "15")>
    <TestCase("Button8", "Votre avion tire  25  kg.s", "16", "20", "1")>
    <TestCase("Lien", "Tous droits réservés http://site-perso.example")>
    Public Sub Calculations(control As String, expected As String, ParamArray answers As String())
        Assert.AreEqual(expected, InSection("Button1", "lien2", "Button5", Function(lien2) Click(lien2, control, answers)))
    End Sub

    ' The thermal engine suggestions: the typed size is rounded when the ladder holds an Integer,
    ' the first bound that fits wins, and sizes past the ladder are not listed.
    <TestCase("Button1", "3", "La longueur de câble conseillé est  17 m")>
    <TestCase("Button1", "2,5", "La longueur de câble conseillé est  14 m")>
    <TestCase("Button3", "2", "Votre bougie conseillée est  R1 Extra Hot ou OS A3 ou Enya n°3")>
    <TestCase("Button3", "3,5", "Votre bougie conseillée est  R3 Medium ou OS n°8 ou Enya n°4")>
    <TestCase("Button3", "31", "Votre bougie conseillée est  Non répertorié")>
    <TestCase("Button4", "5", "Votre hélice conseillée est  9*6")>
    <TestCase("Button4", "7", "Votre hélice conseillée est  8*13")>
    <TestCase("Button4", "10", "Votre hélice conseillée est  Non répertorié")>
    <TestCase("Button5", "40", "Votre cylindrée est de  6.49 cc")>
    <TestCase("Button5", "41", "Votre cylindrée est de  Non répertorié")>
    <TestCase("Button7", "2,5", "La taille de votre réservoir devrait être de  30 cc")>
    <TestCase("Button7", "11", "La taille de votre réservoir devrait être de  Non répertorié, veuillez arrondir votre cylindrée")>
    Public Sub EngineSuggestions(control As String, size As String, expected As String)
        Assert.AreEqual(expected, InSection("Button2", "Form2", "Button2", Function(form2) Click(form2, control, size)))
    End Sub

    ' Cancel (Nothing) at any input box, or text that is no number, ends the job without a
    ' message, whether the answer goes to a Double or to an Integer.
    <TestCase("Button1", "lien2", "Button5", "Button6", "15", Nothing)>
    <TestCase("Button2", "Form2", "Button2", "Button3", "abc")>
    Public Sub CancelOrTextShowsNothing(open As String, name As String, back As String, control As String, ParamArray answers As String())
        Assert.IsNull(InSection(open, name, back, Function(section) Click(section, control, answers)))
    End Sub
End Class
