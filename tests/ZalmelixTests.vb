Public Class ZalmelixTests
    Private ReadOnly Form1 = MainWindow(GetType(ZALMELIX.Form1).Assembly)

    <TestCase("3", "Votre cylindrée est 17 m")>
    <TestCase("2,5", "Votre cylindrée est 14 m")>
    Public Sub CableLengthFromEngineSize(size As String, expected As String)
        Assert.AreEqual(expected, Click(Form1, "Button1", size))
    End Sub

    ' Cancel (Nothing) or text that is no number ends the click without a message.
    <TestCase(Nothing)>
    <TestCase("abc")>
    Public Sub CancelOrTextShowsNothing(answer As String)
        Assert.IsNull(Click(Form1, "Button1", answer))
    End Sub
End Class
