''' <summary>
''' Offers three links, one per browser, each starting the matching uBlock Origin extension page
''' through Process.Start, plus a Back button that closes the form.
''' </summary>
Public Class uBlockOriginDownload

    Private Sub Chrome_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Chrome.LinkClicked
        ' The address is passed as is to Process.Start; nothing here checks that the named browser
        ' is installed or catches a failure to start.
        System.Diagnostics.Process.Start("https://chrome.google.com/webstore/detail/ublock-origin/cjpalhdlnbpafiamejdnhcphjbkeiagm?hl=en")
    End Sub

    Private Sub Firefox_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Firefox.LinkClicked
        System.Diagnostics.Process.Start("https://addons.mozilla.org/en-US/firefox/addon/ublock-origin/")
    End Sub
    Private Sub Opera_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Opera.LinkClicked
        System.Diagnostics.Process.Start("https://addons.opera.com/en/extensions/details/ublock/?display=en")
    End Sub

    Private Sub BtBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtBack.Click
        Me.Close()
    End Sub
End Class
