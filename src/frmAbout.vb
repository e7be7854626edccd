''' <summary>
''' An about dialog: OK hides the form without disposing it, and the link marks itself visited, then
''' passes a web address to Process.Start.
''' </summary>
Public Class frmAbout

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click

        Me.Hide()

    End Sub

    Private Sub lnkHome_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHome.LinkClicked

        lnkHome.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.dalsatia.net")

    End Sub


End Class
