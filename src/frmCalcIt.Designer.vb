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
