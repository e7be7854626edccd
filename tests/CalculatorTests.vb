''' <summary>
''' Drives one calculator form per test through the Ui helpers, pressing buttons by their captions
''' and reading the entry box and the tape box. xUnit builds a new instance of this class, and so a
''' new form, for each test, and calls Dispose afterwards, so no entry, operand or tape carries over
''' between tests. The tests cover entry editing, left-to-right evaluation, repeated equals, instant
''' functions that keep the pending operator, the tape's layout, a comma-decimal culture, the clock
''' and the About window.
''' </summary>
Public Class CalculatorTests
    Implements IDisposable

    Private ReadOnly calc As New eldeTia.frmCalcIt

    Public Sub New()
        calc.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        calc.Dispose()
    End Sub

    Private Function Display() As String
        Return Named(calc, "txtEnter").Text
    End Function

    Private Function Tape() As String
        Return Named(calc, "txtRecord").Text
    End Function

    <Fact>
    Public Sub EntryAppendsDigitsAndStartsAfresh()
        Assert.Equal("0", Display)
        Press(calc, "1", "2", "3", "4", "5", "6", "7", "8", "9", "0")
        Assert.Equal("1234567890", Display)
        ' After an operator, and after equals below, the next digit starts a new entry instead of
        ' appending.
        Press(calc, "+", "5")
        Assert.Equal("5", Display)
        Press(calc, "=", "7")
        Assert.Equal("7", Display)
        ' A second point is ignored, so 8 . 5 . 2 gives 8.52.
        Press(calc, "Clear", "8", ".", "5", ".", "2")
        Assert.Equal("8.52", Display)
        ' A point typed first gets a leading 0, and +/- then negates it to -0.3.
        Press(calc, "+", ".", "3", "+/-")
        Assert.Equal("-0.3", Display)
    End Sub

    <Fact>
    Public Sub BackRestoresTheEntryBeforeEachDigit()
        Press(calc, "1", "2", "Back")
        Assert.Equal("1", Display)
        Press(calc, "Back")
        Assert.Equal("0", Display)
        ' Back removes the 3 typed after the operator, returning to the fresh entry 0 rather than
        ' to 12.
        Press(calc, "Clear", "1", "2", "+", "3", "Back")
        Assert.Equal("0", Display)
        ' The running total grows to 6 × 1234567890 = 7407407340, past the Integer range, yet a
        ' new entry still shows just 12.
        For i As Integer = 1 To 6
            Press(calc, "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", "+")
        Next
        Press(calc, "1", "2")
        Assert.Equal("12", Display)
    End Sub

    <Fact>
    Public Sub ClearForgetsOperandsAndOnlyClearAllEmptiesTheTape()
        ' Clear drops the pending 2 and +, so 4 = shows 4 rather than 6.
        Press(calc, "2", "+", "3", "Clear")
        Assert.Equal("0", Display)
        Press(calc, "4", "=")
        Assert.Equal("4", Display)
        Assert.NotEqual("", Tape)
        Press(calc, "Clear All")
        Assert.Equal("0", Display)
        Assert.Equal("", Tape)
        Press(calc, "5", "=")
        Assert.Equal("5", Display)
    End Sub

    <Fact>
    Public Sub OperatorsApplyLeftToRightAndWriteTheTape()
        ' 2 + 3 is evaluated as soon as * is pressed, so * acts on 5, not on 3.
        Press(calc, "2", "+", "3", "*")
        Assert.Equal("5", Display)
        Press(calc, "4", "=")
        Assert.Equal("20", Display)
        ' Each entry and operator goes on its own line, a partial result follows in parentheses
        ' after two spaces, and a blank line closes each calculation.
        Assert.Equal("2" & vbCrLf & "+" & vbCrLf & "3  (5)" & vbCrLf & "*" & vbCrLf &
                     "4" & vbCrLf & "=" & vbCrLf & "20" & vbCrLf & vbCrLf, Tape)
        Press(calc, "8", "/", "2", "=")
        Assert.Equal("4", Display)
        Press(calc, "8", "-", "2", "=")
        Assert.Equal("6", Display)
        Press(calc, "2", "^", "3", "=")
        Assert.Equal("8", Display)
    End Sub

    <Fact>
    Public Sub EqualsAgainRepeatsOnTheResult()
        Press(calc, "2", "+", "3", "=")
        Assert.Equal("5", Display)
        Press(calc, "=")
        Assert.Equal("10", Display)
    End Sub

    <Fact>
    Public Sub EqualsWithNoOperatorPendingShowsTheEntry()
        Press(calc, "2", "5", "Sqrt", "=")
        Assert.Equal("5", Display)
        Press(calc, "6", "*", "3", "=", "Clear", "7", "=")
        Assert.Equal("7", Display)
        ' 14 + 2 = shows 16 and Sqrt gives 4; the final = shows 4 instead of repeating + 2.
        Press(calc, "1", "4", "+", "4", "Sqrt", "=", "Sqrt", "=")
        Assert.Equal("4", Display)
    End Sub

    <Fact>
    Public Sub FractionsKeepTheirPointUnderACommaLocale()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            ' A new form is needed because the field's form was built before the culture changed.
            Using comma As New eldeTia.frmCalcIt
                comma.Show()
                Press(comma, "1", "/", "4", "*", "2", "=")
                Assert.Equal("0.5", Named(comma, "txtEnter").Text)
            End Using
        Finally
            ' Restored in Finally so a failed assertion leaves the next test on the original
            ' culture.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub InstantFunctionsKeepThePendingOperator()
        Press(calc, "9", "+", "1", "6", "Sqrt")
        Assert.Equal("4", Display)
        Press(calc, "=")
        Assert.Equal("13", Display)
        ' % takes the entry as a percent of the pending left operand: 10% of 200 is 20, and = then
        ' gives 220.
        Press(calc, "2", "0", "0", "+", "1", "0", "%")
        Assert.Equal("20", Display)
        Press(calc, "=")
        Assert.Equal("220", Display)
        Press(calc, "4", "1/x")
        Assert.Equal("0.25", Display)
        ' 16 → 4 → 2 by two square roots, 9 + 2 = 11, then × 2 = 22.
        Press(calc, "Clear", "9", "+", "1", "6", "Sqrt", "Sqrt", "*", "2", "=")
        Assert.Equal("22", Display)
        Assert.Contains("Sqrt  (4)" & vbCrLf, Tape)
        Assert.Contains("10%  (20)" & vbCrLf, Tape)
        Assert.Contains("1/4  (0.25)" & vbCrLf, Tape)
    End Sub

    <Fact>
    Public Sub InstantFunctionsOfZero()
        ' Clear forgets 50, so 10% of the left operand 0 is 0.
        Press(calc, "5", "0", "+", "Clear", "1", "0", "%")
        Assert.Equal("0", Display)
        Press(calc, "0", "1/x")
        Assert.Equal(Double.PositiveInfinity.ToString(), Display)
    End Sub

    <Fact>
    Public Sub ClockShowsTheTimeNow()
        Pump(300)
        Dim shown As String = Named(calc, "UserControl11").Controls("Label1").Text
        Dim now As Date = Date.Now
        ' Accepts the time now or a quarter second earlier, since the clock may have updated just
        ' before it was read.
        Dim expected = From t In {now, now.AddMilliseconds(-250)}
                       Select t.Hour & t.ToString(":mm:ss   ") & t.DayOfWeek.ToString() & ", " &
                              t.ToString("dd") & t.ToString("MMM", Globalization.CultureInfo.InvariantCulture).ToUpper() & t.Year
        Assert.Contains(shown, expected)
    End Sub

    <Fact>
    Public Sub AboutOpensANewWindowEachClickAndOkHidesIt()
        ' Windows left open by other tests are excluded by this snapshot.
        Dim before = Application.OpenForms.OfType(Of eldeTia.frmAbout)().ToList()
        Raise(Named(calc, "pcbShowAbout"), "OnClick", EventArgs.Empty)
        Raise(Named(calc, "pcbShowAbout"), "OnClick", EventArgs.Empty)
        Dim abouts = Application.OpenForms.OfType(Of eldeTia.frmAbout)().Except(before).ToList()
        Assert.Equal(2, abouts.Count)
        Press(abouts(0), "OK")
        Assert.False(abouts(0).Visible)
        Assert.True(abouts(1).Visible)
        abouts.ForEach(Sub(f) f.Dispose())
    End Sub
End Class
