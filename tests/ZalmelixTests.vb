Public Class ZalmelixTests
    Private ReadOnly Form1 = MainWindow(GetType(ZALMELIX.Form1).Assembly)

    <TestCase("3", "Votre cylindrée est 17 m")>
    <TestCase("2,5", "Votre cylindrée est 14 m")>
    Public Sub CableLengthFromEngineSize(size As String, expected As String)
        Assert.AreEqual(expected, Click(Form1, "Button1", size))
    End Sub

    <Test>
    Public Sub CancelThrows()
        Assert.Throws(Of InvalidCastException)(Sub() Click(Form1, "Button1", New String() {Nothing}))
    End Sub
End Class
