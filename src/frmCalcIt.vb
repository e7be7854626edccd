Public Class frmCalcIt

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Each entry is saved here before a character is added, so Back can restore it. back(0) holds
    ''' "0" and numBack points at the next free slot, starting at 1 with each fresh entry.
    ''' </summary>
    Dim back(50) As String
    Dim numBack As Integer
    ''' <summary>
    ''' num2 holds the left operand or running result and num1 the value just entered. Both are kept
    ''' as text and converted with Val.
    ''' </summary>
    Dim num1, num2 As String
    ''' <summary>
    ''' pending is True once a left operand is stored and an operator is pending. typing is True
    ''' while a number is being typed, so False makes the next digit replace the display.
    ''' </summary>
    Dim pending, typing As Boolean
    ''' <summary>
    ''' op is the pending operator: 0 multiply, 1 divide, 2 add, 3 subtract, 4 power, 5 after an
    ''' instant function. lastOp keeps the operator pending before that, and 5 there means none.
    ''' Load and Clear set op to 2, so that with no left operand (num2 empty, read as 0) = shows the
    ''' entry.
    ''' </summary>
    Dim op, lastOp As Integer        ' lastOp is for equal function and the operators after an instant function

    ''' <summary>
    ''' End stops the program at once, without raising the form's closing events.
    ''' </summary>
    Private Sub btExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btExit.Click
        End
    End Sub

    ''' <summary>
    ''' All digit handlers follow this pattern: start a fresh entry, and Back's history with it, when
    ''' typing is False, otherwise save the current text for Back and append.
    ''' </summary>
    Private Sub bt1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt1.Click
        If typing = False Then
            txtEnter.Text = "1"
            typing = True
            numBack = 1
        Else
            back(numBack) = txtEnter.Text
            numBack = numBack + 1
            txtEnter.Text += "1"
        End If
    End Sub

    Private Sub bt2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt2.Click
        If typing = False Then
            txtEnter.Text = "2"
            typing = True
            numBack = 1
        Else
            back(numBack) = txtEnter.Text
            numBack = numBack + 1
            txtEnter.Text += "2"
        End If
    End Sub

    Private Sub bt3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt3.Click
        If typing = False Then
            txtEnter.Text = "3"
            typing = True
            numBack = 1
        Else
            back(numBack) = txtEnter.Text
            numBack = numBack + 1
            txtEnter.Text += "3"
        End If
    End Sub

    Private Sub bt4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt4.Click
        If typing = False Then
            txtEnter.Text = "4"
            typing = True
            numBack = 1
        Else
            back(numBack) = txtEnter.Text
            numBack = numBack + 1
            txtEnter.Text += "4"
        End If
    End Sub

    Private Sub bt5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt5.Click
        If typing = False Then
            txtEnter.Text = "5"
            typing = True
            numBack = 1
        Else
            back(numBack) = txtEnter.Text
            numBack = numBack + 1
            txtEnter.Text += "5"
        End If

    End Sub

    Private Sub bt6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt6.Click
        If typing = False Then
            txtEnter.Text = "6"
            typing = True
            numBack = 1
        Else
            back(numBack) = txtEnter.Text
            numBack = numBack + 1
            txtEnter.Text += "6"
        End If

    End Sub

    Private Sub bt7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt7.Click
        If typing = False Then
            txtEnter.Text = "7"
            typing = True
            numBack = 1
        Else
            back(numBack) = txtEnter.Text
            numBack = numBack + 1
            txtEnter.Text += "7"
        End If

    End Sub

    Private Sub bt8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt8.Click
        If typing = False Then
            txtEnter.Text = "8"
            typing = True
            numBack = 1
        Else
            back(numBack) = txtEnter.Text
            numBack = numBack + 1
            txtEnter.Text += "8"
        End If

    End Sub

    Private Sub bt9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt9.Click
        If typing = False Then
            txtEnter.Text = "9"
            typing = True
            numBack = 1
        Else
            back(numBack) = txtEnter.Text
            numBack = numBack + 1
            txtEnter.Text += "9"
        End If

    End Sub

    Private Sub bt0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt0.Click
        If typing = False Then
            txtEnter.Text = "0"
            typing = True
            numBack = 1
        Else
            back(numBack) = txtEnter.Text
            numBack = numBack + 1
            txtEnter.Text += "0"
        End If

    End Sub

    ''' <summary>
    ''' Clear resets the entry and operands but keeps the tape.
    ''' </summary>
    Private Sub btClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btClear.Click
        txtEnter.Text = "0"
        num1 = ""
        num2 = ""
        pending = False
        typing = False
        numBack = 1
        op = 2
    End Sub

    ''' <summary>
    ''' typing is left unchanged, so digits typed next are appended to the negated text.
    ''' </summary>
    Private Sub btNeg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNeg.Click
        txtEnter.Text = Val(txtEnter.Text) * -1
    End Sub

    ''' <summary>
    ''' Only one decimal point is allowed per entry, and a second press is ignored. Starting a fresh
    ''' entry shows "0." and saves nothing for Back.
    ''' </summary>
    Private Sub btDot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDot.Click
        Dim s As String
        s = txtEnter.Text
        Dim dot As Boolean = False
        If typing = False Then
            txtEnter.Text = "0."
            typing = True
            numBack = 1
        Else
            For i As Integer = 0 To s.Length - 1
                If s.Substring(i, 1) = "." Then
                    dot = True
                End If
            Next i
            If dot = False Then
                back(numBack) = txtEnter.Text
                numBack = numBack + 1
                txtEnter.Text += "."
            End If
        End If
    End Sub

    ''' <summary>
    ''' After typing 1 then 2, back(1) is "1" and numBack is 2. Back shows "1" and sets numBack to
    ''' 1, and another Back shows "0".
    ''' </summary>
    Private Sub btBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btBack.Click
        If numBack > 1 Then
            numBack -= 1
            txtEnter.Text = back(numBack)
        ElseIf numBack = 1 Then
            txtEnter.Text = "0"
        End If
    End Sub

    Private Sub frmCalcIt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Val reads only a point as the decimal separator, so numbers are written with one too.
        System.Threading.Thread.CurrentThread.CurrentCulture = System.Globalization.CultureInfo.InvariantCulture
        back(0) = "0"
        numBack = 1
        num1 = ""
        num2 = ""
        pending = False
        typing = False
        op = 2
        lastOp = 5
    End Sub

    Private Sub btClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btClearAll.Click
        ClearTextBoxes()
    End Sub

    ''' <summary>
    ''' Operators apply strictly left to right with no precedence: 2 + 3 * 4 gives 5 at the *, then
    ''' 20 at =.
    ''' </summary>
    Private Sub btMult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMult.Click
        If pending = False Then
            num2 = txtEnter.Text
            txtRecord.Text += num2 & vbCrLf & "*" & vbCrLf
            op = 0
            pending = True
            typing = False
        ElseIf pending = True Then
            ' The operator already pending in op is applied here, not this one, which becomes
            ' pending afterwards. After an instant function op is 5, and the operator pending
            ' before it, kept in lastOp, is applied.
            num1 = txtEnter.Text
            If op = 5 Then op = lastOp
            Select Case op
                Case 0
                    num2 = Val(num1) * Val(num2)
                Case 1
                    ' num2 is the left operand, so division and subtraction follow entry order: 8
                    ' / 2 gives 4 and 8 - 2 gives 6.
                    num2 = Val(num2) / Val(num1)
                Case 2
                    num2 = Val(num1) + Val(num2)
                Case 3
                    num2 = Val(num2) - Val(num1)
                Case 4
                    num2 = Math.Pow(Val(num2), Val(num1))
                Case 5
                    num2 = Val(num1) * Val(num2)
            End Select
            lastOp = op
            txtRecord.Text += num1 & "  (" & num2 & ")" & vbCrLf & "*" & vbCrLf

            ' reset must be at the end
            typing = False
            op = 0
            pending = True
            txtEnter.Text = num2
        End If

    End Sub

    Private Sub btDiv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDiv.Click
        If pending = False Then
            num2 = txtEnter.Text
            txtRecord.Text += num2 & vbCrLf & "/" & vbCrLf
            op = 1
            pending = True
            typing = False
        ElseIf pending = True Then
            num1 = txtEnter.Text
            If op = 5 Then op = lastOp
            Select Case op
                Case 0
                    num2 = Val(num1) * Val(num2)
                Case 1
                    num2 = Val(num2) / Val(num1)
                Case 2
                    num2 = Val(num1) + Val(num2)
                Case 3
                    num2 = Val(num2) - Val(num1)
                Case 4
                    num2 = Math.Pow(Val(num2), Val(num1))
                Case 5
                    num2 = Val(num2) / Val(num1)
            End Select
            lastOp = op
            txtRecord.Text += num1 & "  (" & num2 & ")" & vbCrLf & "/" & vbCrLf

            ' reset must be at the end
            typing = False
            op = 1
            pending = True
            txtEnter.Text = num2
        End If
    End Sub

    Private Sub btAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAdd.Click
        If pending = False Then
            num2 = txtEnter.Text
            txtRecord.Text += num2 & vbCrLf & "+" & vbCrLf
            op = 2
            pending = True
            typing = False
        ElseIf pending = True Then
            num1 = txtEnter.Text
            If op = 5 Then op = lastOp
            Select Case op
                Case 0
                    num2 = Val(num1) * Val(num2)
                Case 1
                    num2 = Val(num2) / Val(num1)
                Case 2
                    num2 = Val(num1) + Val(num2)
                Case 3
                    num2 = Val(num2) - Val(num1)
                Case 4
                    num2 = Math.Pow(Val(num2), Val(num1))
                Case 5
                    num2 = Val(num1) + Val(num2)
            End Select
            lastOp = op
            txtRecord.Text += num1 & "  (" & num2 & ")" & vbCrLf & "+" & vbCrLf

            ' reset must be at the end
            typing = False
            op = 2
            pending = True
            txtEnter.Text = num2
        End If

    End Sub

    Private Sub btSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSub.Click
        If pending = False Then
            num2 = txtEnter.Text
            txtRecord.Text += num2 & vbCrLf & "-" & vbCrLf
            op = 3
            pending = True
            typing = False
        ElseIf pending = True Then
            num1 = txtEnter.Text
            If op = 5 Then op = lastOp
            Select Case op
                Case 0
                    num2 = Val(num1) * Val(num2)
                Case 1
                    num2 = Val(num2) / Val(num1)
                Case 2
                    num2 = Val(num1) + Val(num2)
                Case 3
                    num2 = Val(num2) - Val(num1)
                Case 4
                    num2 = Math.Pow(Val(num2), Val(num1))
                Case 5
                    num2 = Val(num2) - Val(num1)
            End Select
            lastOp = op
            txtRecord.Text += num1 & "  (" & num2 & ")" & vbCrLf & "-" & vbCrLf

            ' reset must be at the end
            typing = False
            op = 3
            pending = True
            txtEnter.Text = num2
        End If

    End Sub

    Private Sub btPower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPower.Click
        If pending = False Then
            num2 = txtEnter.Text
            txtRecord.Text += num2 & vbCrLf & "^" & vbCrLf
            op = 4
            pending = True
            typing = False
        ElseIf pending = True Then
            num1 = txtEnter.Text
            If op = 5 Then op = lastOp
            Select Case op
                Case 0
                    num2 = Val(num1) * Val(num2)
                Case 1
                    num2 = Val(num2) / Val(num1)
                Case 2
                    num2 = Val(num1) + Val(num2)
                Case 3
                    num2 = Val(num2) - Val(num1)
                Case 4
                    num2 = Math.Pow(Val(num2), Val(num1))
                Case 5
                    num2 = Math.Pow(Val(num2), Val(num1))
            End Select
            lastOp = op
            txtRecord.Text += num1 & "  (" & num2 & ")" & vbCrLf & "^" & vbCrLf

            ' reset must be at the end
            typing = False
            op = 4
            pending = True
            txtEnter.Text = num2
        End If

    End Sub

    ''' <summary>
    ''' Setting op to 5 while lastOp keeps the pending operator lets Equal or the next operator
    ''' still apply it: 9 + 16 Sqrt = shows 4, then 4 + 9 = 13. A second instant function keeps
    ''' lastOp.
    ''' </summary>
    Private Sub btSqrt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSqrt.Click
        ' sqrt instantaneous
        txtEnter.Text = Math.Sqrt(Val(txtEnter.Text))
        txtRecord.Text += "Sqrt  (" & txtEnter.Text & ")" & vbCrLf
        typing = False
        If op <> 5 Then lastOp = op
        op = 5
    End Sub

    Private Sub pcbShowAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pcbShowAbout.Click
        ' Each click opens a new modeless about window, and earlier ones stay open.
        Dim about As New frmAbout
        about.Show()
    End Sub

    Private Sub btPercent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPercent.Click
        num1 = txtEnter.Text
        ' Percent is taken of the left operand: 200 + 10 % shows 20, and = then gives 220. After
        ' Clear num2 is empty, Val gives 0, and so does the result.
        num1 = (Val(num2) / 100) * Val(num1)
        txtRecord.Text += txtEnter.Text & "%  (" & num1 & ")" & vbCrLf
        txtEnter.Text = num1

        typing = False
        If op <> 5 Then lastOp = op
        op = 5
    End Sub

    Private Sub btResp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btResp.Click
        num1 = txtEnter.Text
        ' Val returns a Double, so a zero entry gives Infinity here rather than an exception.
        num1 = 1 / Val(num1)
        txtRecord.Text += "1/" & txtEnter.Text & "  (" & num1 & ")" & vbCrLf
        txtEnter.Text = num1
        typing = False
        If op <> 5 Then lastOp = op
        op = 5
    End Sub

    Private Sub btEqual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btEqual.Click
        num1 = txtEnter.Text
        ' When op is 5 the operator saved in lastOp is used. If lastOp is also 5, none was pending
        ' and the entry becomes the result.
        Select Case op
            Case 0
                num2 = Val(num1) * Val(num2)
            Case 1
                num2 = Val(num2) / Val(num1)
            Case 2
                num2 = Val(num1) + Val(num2)
            Case 3
                num2 = Val(num2) - Val(num1)
            Case 4
                num2 = Math.Pow(Val(num2), Val(num1))
            Case 5
                Select Case lastOp
                    Case 0
                        num2 = Val(num1) * Val(num2)
                    Case 1
                        num2 = Val(num2) / Val(num1)
                    Case 2
                        num2 = Val(num1) + Val(num2)
                    Case 3
                        num2 = Val(num2) - Val(num1)
                    Case 4
                        num2 = Math.Pow(Val(num2), Val(num1))
                    Case 5
                        num2 = num1
                End Select
        End Select
        txtRecord.Text += num1 & vbCrLf & "=" & vbCrLf & num2 & vbCrLf & vbCrLf

        typing = False
        ' Because op is kept, pressing = again repeats the last operation on the result: 2 + 3 = =
        ' shows 5, then 10.
        lastOp = 5
        pending = False   ' this enables to work with results
        txtEnter.Text = num2
    End Sub

    ''' <summary>
    ''' Does everything Clear does and also empties the tape.
    ''' </summary>
    Sub ClearTextBoxes()
        txtRecord.Text = ""
        txtEnter.Text = "0"
        num1 = ""
        num2 = ""
        pending = False
        typing = False
        numBack = 1
        op = 2
    End Sub
End Class
