''' <summary>
''' Shows the splash form, pumps messages for 4.5 seconds, then checks it has hidden itself after
''' opening exactly one visible calculator.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub SplashOpensTheCalculatorOnceAndHides()
        Dim splash As New eldeTia.Form1
        splash.Show()
        Pump(4500)
        Assert.False(splash.Visible)
        Dim calcs = Application.OpenForms.OfType(Of eldeTia.frmCalcIt)().ToList()
        Assert.Equal(1, calcs.Count)
        Assert.True(calcs(0).Visible)
        calcs(0).Dispose()
        splash.Dispose()
    End Sub
End Class
