''' <summary>
''' A user control that shows the current local time and date as one line of text in Label1, rebuilt
''' on each Timer1 tick. The tick handler reads the clock once, turns each field into a string, then
''' pads, names and joins the parts.
''' </summary>
Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Every part is held as a string, so Val turns it back into a number for the tests below.
        Dim myHour, myMinute, mySeconds, myDayOfWeek, myDateOfMonth, myMonth, myYear, strTime As String
        ' Reading Date.Now only once keeps all fields from the same instant, so a tick at midnight
        ' can't mix two days.
        Dim myNow As Date = Date.Now
        myHour = myNow.Hour
        myMinute = myNow.Minute
        mySeconds = myNow.Second
        myDayOfWeek = myNow.DayOfWeek
        myDateOfMonth = myNow.Day
        myMonth = myNow.Month
        myYear = myNow.Year
        ' Minutes 0 to 9 get a leading zero, so hour 9 and minute 5 give "9:05"; the hour itself
        ' is never padded.
        If Val(myMinute) >= 0 And Val(myMinute) <= 9 Then
            strTime = myHour & ":" & "0" & myMinute
        Else
            strTime = myHour & ":" & myMinute
        End If
        If Val(mySeconds) >= 0 And Val(mySeconds) <= 9 Then
            strTime = strTime & ":" & "0" & mySeconds
        Else
            strTime = strTime & ":" & mySeconds
        End If
        ' Three spaces separate the time from the date part.
        strTime = strTime & "   "
        ' The values 0 to 6 follow DayOfWeek order, with Sunday as 0.
        If Val(myDayOfWeek) = 0 Then
            strTime = strTime & "Sunday" & ", "
        ElseIf Val(myDayOfWeek) = 1 Then
            strTime = strTime & "Monday" & ", "
        ElseIf Val(myDayOfWeek) = 2 Then
            strTime = strTime & "Tuesday" & ", "
        ElseIf Val(myDayOfWeek) = 3 Then
            strTime = strTime & "Wednesday" & ", "
        ElseIf Val(myDayOfWeek) = 4 Then
            strTime = strTime & "Thursday" & ", "
        ElseIf Val(myDayOfWeek) = 5 Then
            strTime = strTime & "Friday" & ", "
        ElseIf Val(myDayOfWeek) = 6 Then
            strTime = strTime & "Saturday" & ", "
        End If
        ' Day, month abbreviation and year are joined with no separator, and the day is padded to
        ' two digits, so day 3 of month 3 gives "03MAR" followed by the year.
        If Val(myDateOfMonth) < 10 Then
            strTime = strTime & "0" & myDateOfMonth
        Else
            strTime = strTime & myDateOfMonth
        End If
        If Val(myMonth) = 1 Then
            strTime = strTime & "JAN"
        ElseIf Val(myMonth) = 2 Then
            strTime = strTime & "FEB"
        ElseIf Val(myMonth) = 3 Then
            strTime = strTime & "MAR"
        ElseIf Val(myMonth) = 4 Then
            strTime = strTime & "APR"
        ElseIf Val(myMonth) = 5 Then
            strTime = strTime & "MAY"
        ElseIf Val(myMonth) = 6 Then
            strTime = strTime & "JUN"
        ElseIf Val(myMonth) = 7 Then
            strTime = strTime & "JUL"
        ElseIf Val(myMonth) = 8 Then
            strTime = strTime & "AUG"
        ElseIf Val(myMonth) = 9 Then
            strTime = strTime & "SEP"
        ElseIf Val(myMonth) = 10 Then
            strTime = strTime & "OCT"
        ElseIf Val(myMonth) = 11 Then
            strTime = strTime & "NOV"
        ElseIf Val(myMonth) = 12 Then
            strTime = strTime & "DEC"
        End If
        strTime = strTime & myYear
        ' Label1 is overwritten on each tick, so it shows only the latest reading.
        Label1.Text = strTime
    End Sub
End Class
