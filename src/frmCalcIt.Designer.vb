Partial Class frmCalcIt
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.imgFormImage = New System.Windows.Forms.PictureBox
        Me.txtEnter = New System.Windows.Forms.TextBox
        Me.btBack = New System.Windows.Forms.Button
        Me.btClear = New System.Windows.Forms.Button
        Me.btClearAll = New System.Windows.Forms.Button
        Me.bt7 = New System.Windows.Forms.Button
        Me.bt8 = New System.Windows.Forms.Button
        Me.bt9 = New System.Windows.Forms.Button
        Me.btDiv = New System.Windows.Forms.Button
        Me.btSqrt = New System.Windows.Forms.Button
        Me.bt4 = New System.Windows.Forms.Button
        Me.bt5 = New System.Windows.Forms.Button
        Me.bt6 = New System.Windows.Forms.Button
        Me.btMult = New System.Windows.Forms.Button
        Me.btPercent = New System.Windows.Forms.Button
        Me.bt1 = New System.Windows.Forms.Button
        Me.bt2 = New System.Windows.Forms.Button
        Me.bt3 = New System.Windows.Forms.Button
        Me.btSub = New System.Windows.Forms.Button
        Me.btResp = New System.Windows.Forms.Button
        Me.bt0 = New System.Windows.Forms.Button
        Me.btNeg = New System.Windows.Forms.Button
        Me.btDot = New System.Windows.Forms.Button
        Me.btAdd = New System.Windows.Forms.Button
        Me.btPower = New System.Windows.Forms.Button
        Me.btEqual = New System.Windows.Forms.Button
        Me.btExit = New System.Windows.Forms.Button
        Me.txtRecord = New System.Windows.Forms.TextBox
        Me.UserControl11 = New eldeTia.UserControl1
        Me.pcbShowAbout = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'imgFormImage
        '
        Me.imgFormImage.Location = New System.Drawing.Point(8, 8)
        Me.imgFormImage.Name = "imgFormImage"
        Me.imgFormImage.Size = New System.Drawing.Size(32, 28)
        Me.imgFormImage.TabIndex = 0
        Me.imgFormImage.TabStop = False
        '
        'txtEnter
        '
        Me.txtEnter.Location = New System.Drawing.Point(48, 12)
        Me.txtEnter.Name = "txtEnter"
        Me.txtEnter.Size = New System.Drawing.Size(192, 20)
        Me.txtEnter.TabIndex = 1
        Me.txtEnter.Text = "0"
        Me.txtEnter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btBack
        '
        Me.btBack.Location = New System.Drawing.Point(8, 48)
        Me.btBack.Name = "btBack"
        Me.btBack.Size = New System.Drawing.Size(72, 32)
        Me.btBack.TabIndex = 2
        Me.btBack.Text = "Back"
        '
        'btClear
        '
        Me.btClear.Location = New System.Drawing.Point(88, 48)
        Me.btClear.Name = "btClear"
        Me.btClear.Size = New System.Drawing.Size(72, 32)
        Me.btClear.TabIndex = 3
        Me.btClear.Text = "Clear"
        '
        'btClearAll
        '
        Me.btClearAll.Location = New System.Drawing.Point(168, 48)
        Me.btClearAll.Name = "btClearAll"
        Me.btClearAll.Size = New System.Drawing.Size(72, 32)
        Me.btClearAll.TabIndex = 4
        Me.btClearAll.Text = "Clear All"
        '
        'bt7
        '
        Me.bt7.Location = New System.Drawing.Point(8, 88)
        Me.bt7.Name = "bt7"
        Me.bt7.Size = New System.Drawing.Size(40, 32)
        Me.bt7.TabIndex = 5
        Me.bt7.Text = "7"
        '
        'bt8
        '
        Me.bt8.Location = New System.Drawing.Point(56, 88)
        Me.bt8.Name = "bt8"
        Me.bt8.Size = New System.Drawing.Size(40, 32)
        Me.bt8.TabIndex = 6
        Me.bt8.Text = "8"
        '
        'bt9
        '
        Me.bt9.Location = New System.Drawing.Point(104, 88)
        Me.bt9.Name = "bt9"
        Me.bt9.Size = New System.Drawing.Size(40, 32)
        Me.bt9.TabIndex = 7
        Me.bt9.Text = "9"
        '
        'btDiv
        '
        Me.btDiv.Location = New System.Drawing.Point(152, 88)
        Me.btDiv.Name = "btDiv"
        Me.btDiv.Size = New System.Drawing.Size(40, 32)
        Me.btDiv.TabIndex = 8
        Me.btDiv.Text = "/"
        '
        'btSqrt
        '
        Me.btSqrt.Location = New System.Drawing.Point(200, 88)
        Me.btSqrt.Name = "btSqrt"
        Me.btSqrt.Size = New System.Drawing.Size(40, 32)
        Me.btSqrt.TabIndex = 9
        Me.btSqrt.Text = "Sqrt"
        '
        'bt4
        '
        Me.bt4.Location = New System.Drawing.Point(8, 128)
        Me.bt4.Name = "bt4"
        Me.bt4.Size = New System.Drawing.Size(40, 32)
        Me.bt4.TabIndex = 10
        Me.bt4.Text = "4"
        '
        'bt5
        '
        Me.bt5.Location = New System.Drawing.Point(56, 128)
        Me.bt5.Name = "bt5"
        Me.bt5.Size = New System.Drawing.Size(40, 32)
        Me.bt5.TabIndex = 11
        Me.bt5.Text = "5"
        '
        'bt6
        '
        Me.bt6.Location = New System.Drawing.Point(104, 128)
        Me.bt6.Name = "bt6"
        Me.bt6.Size = New System.Drawing.Size(40, 32)
        Me.bt6.TabIndex = 12
        Me.bt6.Text = "6"
        '
        'btMult
        '
        Me.btMult.Location = New System.Drawing.Point(152, 128)
        Me.btMult.Name = "btMult"
        Me.btMult.Size = New System.Drawing.Size(40, 32)
        Me.btMult.TabIndex = 13
        Me.btMult.Text = "*"
        '
        'btPercent
        '
        Me.btPercent.Location = New System.Drawing.Point(200, 128)
        Me.btPercent.Name = "btPercent"
        Me.btPercent.Size = New System.Drawing.Size(40, 32)
        Me.btPercent.TabIndex = 14
        Me.btPercent.Text = "%"
        '
        'bt1
        '
        Me.bt1.Location = New System.Drawing.Point(8, 168)
        Me.bt1.Name = "bt1"
        Me.bt1.Size = New System.Drawing.Size(40, 32)
        Me.bt1.TabIndex = 15
        Me.bt1.Text = "1"
        '
        'bt2
        '
        Me.bt2.Location = New System.Drawing.Point(56, 168)
        Me.bt2.Name = "bt2"
        Me.bt2.Size = New System.Drawing.Size(40, 32)
        Me.bt2.TabIndex = 16
        Me.bt2.Text = "2"
        '
        'bt3
        '
        Me.bt3.Location = New System.Drawing.Point(104, 168)
        Me.bt3.Name = "bt3"
        Me.bt3.Size = New System.Drawing.Size(40, 32)
        Me.bt3.TabIndex = 17
        Me.bt3.Text = "3"
        '
        'btSub
        '
        Me.btSub.Location = New System.Drawing.Point(152, 168)
        Me.btSub.Name = "btSub"
        Me.btSub.Size = New System.Drawing.Size(40, 32)
        Me.btSub.TabIndex = 18
        Me.btSub.Text = "-"
        '
        'btResp
        '
        Me.btResp.Location = New System.Drawing.Point(200, 168)
        Me.btResp.Name = "btResp"
        Me.btResp.Size = New System.Drawing.Size(40, 32)
        Me.btResp.TabIndex = 19
        Me.btResp.Text = "1/x"
        '
        'bt0
        '
        Me.bt0.Location = New System.Drawing.Point(8, 208)
        Me.bt0.Name = "bt0"
        Me.bt0.Size = New System.Drawing.Size(40, 32)
        Me.bt0.TabIndex = 20
        Me.bt0.Text = "0"
        '
        'btNeg
        '
        Me.btNeg.Location = New System.Drawing.Point(56, 208)
        Me.btNeg.Name = "btNeg"
        Me.btNeg.Size = New System.Drawing.Size(40, 32)
        Me.btNeg.TabIndex = 21
        Me.btNeg.Text = "+/-"
        '
        'btDot
        '
        Me.btDot.Location = New System.Drawing.Point(104, 208)
        Me.btDot.Name = "btDot"
        Me.btDot.Size = New System.Drawing.Size(40, 32)
        Me.btDot.TabIndex = 22
        Me.btDot.Text = "."
        '
        'btAdd
        '
        Me.btAdd.Location = New System.Drawing.Point(152, 208)
        Me.btAdd.Name = "btAdd"
        Me.btAdd.Size = New System.Drawing.Size(40, 32)
        Me.btAdd.TabIndex = 23
        Me.btAdd.Text = "+"
        '
        'btPower
        '
        Me.btPower.Location = New System.Drawing.Point(200, 208)
        Me.btPower.Name = "btPower"
        Me.btPower.Size = New System.Drawing.Size(40, 32)
        Me.btPower.TabIndex = 24
        Me.btPower.Text = "^"
        '
        'btEqual
        '
        Me.btEqual.Location = New System.Drawing.Point(8, 248)
        Me.btEqual.Name = "btEqual"
        Me.btEqual.Size = New System.Drawing.Size(136, 32)
        Me.btEqual.TabIndex = 25
        Me.btEqual.Text = "="
        '
        'btExit
        '
        Me.btExit.Location = New System.Drawing.Point(152, 248)
        Me.btExit.Name = "btExit"
        Me.btExit.Size = New System.Drawing.Size(88, 32)
        Me.btExit.TabIndex = 26
        Me.btExit.Text = "Exit"
        '
        'txtRecord
        '
        Me.txtRecord.Location = New System.Drawing.Point(256, 8)
        Me.txtRecord.Multiline = True
        Me.txtRecord.Name = "txtRecord"
        Me.txtRecord.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtRecord.Size = New System.Drawing.Size(200, 232)
        Me.txtRecord.TabIndex = 27
        Me.txtRecord.Text = ""
        '
        'UserControl11
        '
        Me.UserControl11.Location = New System.Drawing.Point(256, 252)
        Me.UserControl11.Name = "UserControl11"
        Me.UserControl11.Size = New System.Drawing.Size(168, 24)
        Me.UserControl11.TabIndex = 28
        '
        'pcbShowAbout
        '
        Me.pcbShowAbout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pcbShowAbout.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pcbShowAbout.Location = New System.Drawing.Point(432, 252)
        Me.pcbShowAbout.Name = "pcbShowAbout"
        Me.pcbShowAbout.Size = New System.Drawing.Size(24, 24)
        Me.pcbShowAbout.TabIndex = 29
        Me.pcbShowAbout.TabStop = False
        '
        'frmCalcIt
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(464, 288)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.pcbShowAbout, Me.UserControl11, Me.txtRecord, Me.btExit, Me.btEqual, Me.btPower, Me.btAdd, Me.btDot, Me.btNeg, Me.bt0, Me.btResp, Me.btSub, Me.bt3, Me.bt2, Me.bt1, Me.btPercent, Me.btMult, Me.bt6, Me.bt5, Me.bt4, Me.btSqrt, Me.btDiv, Me.bt9, Me.bt8, Me.bt7, Me.btClearAll, Me.btClear, Me.btBack, Me.txtEnter, Me.imgFormImage})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmCalcIt"
        Me.Text = "eldeTia"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btMult As System.Windows.Forms.Button
    Friend WithEvents btBack As System.Windows.Forms.Button
    Friend WithEvents btDiv As System.Windows.Forms.Button
    Friend WithEvents btAdd As System.Windows.Forms.Button
    Friend WithEvents btSub As System.Windows.Forms.Button
    Friend WithEvents bt2 As System.Windows.Forms.Button
    Friend WithEvents btEqual As System.Windows.Forms.Button
    Friend WithEvents btPower As System.Windows.Forms.Button
    Friend WithEvents btDot As System.Windows.Forms.Button
    Friend WithEvents btSqrt As System.Windows.Forms.Button
    Friend WithEvents btPercent As System.Windows.Forms.Button
    Friend WithEvents btResp As System.Windows.Forms.Button
    Friend WithEvents imgFormImage As System.Windows.Forms.PictureBox
    Friend WithEvents pcbShowAbout As System.Windows.Forms.PictureBox
    Friend WithEvents btNeg As System.Windows.Forms.Button
    Friend WithEvents UserControl11 As eldeTia.UserControl1
    Friend WithEvents txtRecord As System.Windows.Forms.TextBox
    Friend WithEvents bt1 As System.Windows.Forms.Button
    Friend WithEvents bt0 As System.Windows.Forms.Button
    Friend WithEvents bt9 As System.Windows.Forms.Button
    Friend WithEvents bt8 As System.Windows.Forms.Button
    Friend WithEvents btExit As System.Windows.Forms.Button
    Friend WithEvents bt7 As System.Windows.Forms.Button
    Friend WithEvents bt6 As System.Windows.Forms.Button
    Friend WithEvents btClearAll As System.Windows.Forms.Button
    Friend WithEvents bt3 As System.Windows.Forms.Button
    Friend WithEvents bt5 As System.Windows.Forms.Button
    Friend WithEvents btClear As System.Windows.Forms.Button
    Friend WithEvents bt4 As System.Windows.Forms.Button
    Friend WithEvents txtEnter As System.Windows.Forms.TextBox

End Class
