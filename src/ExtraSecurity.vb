''' <summary>
''' Navigation form in a security walkthrough. Its buttons open information forms while this form
''' stays open. Its links open download pages or a download form. The back and firewall-test
''' controls show another form and then close this one.
''' </summary>
Public Class ExtraSecurity

    Private Sub BtBack_Click(sender As Object, e As EventArgs) Handles BtBack.Click
        ' Showing Security before closing this form lets the user step back one level.
        Security.Show()
        Me.Close()
    End Sub

    Private Sub BtMain_Click(sender As Object, e As EventArgs) Handles BtMain.Click
        ' This only closes the form and shows no other form, unlike the back button.
        Me.Close()
    End Sub

    Private Sub BtMBAE_Click(sender As Object, e As EventArgs) Handles BtMBAE.Click
        InfoMBAE.Show()
    End Sub

    Private Sub BtWinPatrol_Click(sender As Object, e As EventArgs) Handles BtWinPatrol.Click
        InfoWinPatrol.Show()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Process.Start with a web address hands it to the shell, which opens the page in the
        ' default handler.
        Process.Start("https://www.bleepingcomputer.com/download/malwarebytes-anti-exploit/")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Process.Start("http://www.majorgeeks.com/files/details/winpatrol.html")
    End Sub

    Private Sub BtuBlockOrigin_Click(sender As Object, e As EventArgs) Handles BtuBlockOrigin.Click
        InfouBlockOrigin.Show()
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' Unlike the other two links, this one opens an in-app form instead of a web page.
        uBlockOriginDownload.Show()
    End Sub

    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        ' As with the back button, the next form is shown before this one closes.
        FirewallTest.Show()
        Me.Close()
    End Sub
End Class
