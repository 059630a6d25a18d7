''' <summary>
''' A form of reading links: each link label's click handler passes one fixed web address to
''' Process.Start, so the shell opens it with the system's default handler for that address, and
''' this form stays open. Two buttons leave the form. BtBack shows the Info form and then closes
''' this one, while BtMain only closes it.
''' </summary>
Public Class Articles

    Private Sub BtBack_Click(sender As Object, e As EventArgs) Handles BtBack.Click
        ' Info is shown before Close so that another window is already up when this form goes
        ' away.
        Info.Show()
        Close()
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' Process.Start is given a web address instead of a program path, so opening it depends on
        ' the shell. No handler here catches errors, so a failed launch raises an exception out of
        ' the click event.
        System.Diagnostics.Process.Start("https://askleo.com/do_i_need_a_firewall_and_if_so_what_kind/")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("https://askleo.com/security/")
    End Sub

    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        System.Diagnostics.Process.Start("https://www.bleepingcomputer.com/forums/t/366982/freeware-replacements-for-common-commercial-apps/")
    End Sub

    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        System.Diagnostics.Process.Start("https://www.bleepingcomputer.com/forums/t/405/antivirus-antimalware-and-antispyware-resources/")
    End Sub

    Private Sub LinkLabel6_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        System.Diagnostics.Process.Start("https://www.bleepingcomputer.com/forums/t/407147/answers-to-common-security-questions-best-practices/#entry2475503")
    End Sub

    Private Sub LinkLabel7_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        System.Diagnostics.Process.Start("https://krebsonsecurity.com/tools-for-a-safer-pc/")
    End Sub

    Private Sub LinkLabel9_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        System.Diagnostics.Process.Start("http://www.thewindowsclub.com/registry-defrag-good-or-bad")
    End Sub

    Private Sub LinkLabel11_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked

    End Sub

    Private Sub LinkLabel12_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        System.Diagnostics.Process.Start("https://www.lifewire.com/antivirus-software-for-your-pc-152983")
    End Sub

    Private Sub LinkLabel13_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        System.Diagnostics.Process.Start("https://www.lifewire.com/computer-safety-tips-153314")
    End Sub

    Private Sub BtMain_Click(sender As Object, e As EventArgs) Handles BtMain.Click
        ' Unlike BtBack, this handler shows no other form first. It only closes this one.
        Close()
    End Sub
End Class
