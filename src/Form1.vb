Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ' The main entry point for the application.
    <STAThread()> Public Shared Sub Main()
        Application.Run(New Form1)
    End Sub


    ''' <summary>
    ''' Runs once: hiding rather than closing keeps the Application.Run form alive, and disabling
    ''' Timer1 stops later ticks opening more windows.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim frmCalcIt As New frmCalcIt
        frmCalcIt.Show()
        Me.Hide()
        Timer1.Enabled = False
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
    End Sub
End Class
