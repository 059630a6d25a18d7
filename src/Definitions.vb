''' <summary>
''' Opens reference web pages and handles navigation for a glossary screen. Each of the seven link
''' labels passes its own fixed web address to Process.Start, and the two buttons close the form,
''' with Back first showing the Info form.
''' </summary>
Public Class Definitions
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Process.Start is given a web address rather than an executable, so the shell opens it
        ' with the default browser; the other six handlers work the same way.
        Process.Start("https://askleo.com/glossary/anti-malware/")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Process.Start("https://askleo.com/glossary/backup/")
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Process.Start("https://askleo.com/glossary/firewall/")
    End Sub

    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Process.Start("https://askleo.com/glossary/malware/")
    End Sub

    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Process.Start("https://askleo.com/glossary/router/")
    End Sub

    Private Sub LinkLabel6_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        Process.Start("https://askleo.com/glossary/spyware/")
    End Sub

    Private Sub LinkLabel7_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        Process.Start("https://askleo.com/glossary/virus/")
    End Sub

    Private Sub BtBack_Click(sender As Object, e As EventArgs) Handles BtBack.Click
        ' Info is shown before Close so that another window is up as this one goes away.
        Info.Show()
        Me.Close()
    End Sub

    Private Sub BtMain_Click(sender As Object, e As EventArgs) Handles BtMain.Click
        ' Unlike Back, this closes the form without showing any other.
        Me.Close()
    End Sub
End Class
