Public Class AboutTests
    <Fact>
    Public Sub HomeLinkIsMarkedVisitedBeforeTheLaunch()
        Dim about As New eldeTia.frmAbout
        about.Show()
        Dim link = CType(Named(about, "lnkHome"), LinkLabel)
        Try
            Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
        Catch ex As Reflection.TargetInvocationException
            ' Mono cannot hand a URL to a browser; see the README.
        End Try
        Assert.True(link.LinkVisited)
        about.Dispose()
    End Sub
End Class
