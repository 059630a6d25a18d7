''' <summary>
''' Window of link labels that each open a fixed software-download web page, plus a back button that
''' closes the window. The handlers share no state, so clicks can come in any order. Each link
''' passes its address to Process.Start and keeps no reference to what was started.
''' </summary>
Public Class DownloadSites

    ''' <summary>
    ''' If the form was shown with Show, Close also disposes it, so showing it again needs a new
    ''' instance.
    ''' </summary>
    Private Sub BtBack_Click(sender As Object, e As EventArgs) Handles BtBack.Click
        Close()
    End Sub

    Private Sub LinkBCDownloads_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkBCDownloads.LinkClicked
        ' The returned Process is discarded, so nothing waits for the page.
        Process.Start("https://www.bleepingcomputer.com/download/windows/")
    End Sub

    Private Sub LinkBCSTDownloads_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkBCSTDownloads.LinkClicked
        ' Opens the security section's second listing page rather than its first.
        Process.Start("https://www.bleepingcomputer.com/download/windows/security/page/2/")
    End Sub

    Private Sub LinkFilePuma_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkFilePuma.LinkClicked
        Process.Start("http://www.filepuma.com/")
    End Sub

    Private Sub LinkGizmos_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkGizmos.LinkClicked
        Process.Start("http://www.techsupportalert.com/")
    End Sub

    Private Sub LinkMajorGeeks_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkMajorGeeks.LinkClicked
        Process.Start("http://www.majorgeeks.com/")
    End Sub

    Private Sub LinkNinite_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkNinite.LinkClicked
        Process.Start("https://ninite.com/")
    End Sub

    Private Sub LinkSnapFiles_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkSnapFiles.LinkClicked
        Process.Start("http://www.snapfiles.com/")
    End Sub

    Private Sub LinkSoftpedia_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkSoftpedia.LinkClicked
        Process.Start("http://www.softpedia.com/")
    End Sub

    Private Sub LinkTechSpot_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkTechSpot.LinkClicked
        Process.Start("http://www.techspot.com/downloads/")
    End Sub
End Class
