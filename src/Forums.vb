''' <summary>
''' Form of link labels that each open a fixed web forum address, plus a back button that returns to
''' the Info form. The link handlers share no state and are independent of each other; the only
''' order of calls that matters is in the back handler.
''' </summary>
Public Class Forums

    Private Sub Forums_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub LinkAnandTech_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkAnandTech.LinkClicked
        ' Each link handler passes a hard-coded address to Process.Start, with no check or error
        ' handling, so a launch failure surfaces as an exception from the click.
        Process.Start("https://forums.anandtech.com/")
    End Sub

    Private Sub LinkBleeping_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkBleeping.LinkClicked
        Process.Start("https://www.bleepingcomputer.com/forums/index.php?")
    End Sub

    Private Sub LinkComputer_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkComputer.LinkClicked
        Process.Start("https://www.computerforum.com/")
    End Sub

    Private Sub LinkGizmos_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkGizmos.LinkClicked
        Process.Start("https://www.techsupportalert.com/freeware-forum/")
    End Sub

    Private Sub LinkGladiator_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkGladiator.LinkClicked
        Process.Start("http://gladiator-antivirus.com/forum/index.php?act=home")
    End Sub

    Private Sub LinkPiriform_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkPiriform.LinkClicked
        ' This address carries query parameters, which are passed on exactly as written.
        Process.Start("https://forum.piriform.com/index.php?s=20b228e2c65d6baa3fe7cf8f48394635&act=idx")
    End Sub

    Private Sub LinkWilders_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkWilders.LinkClicked
        Process.Start("https://www.wilderssecurity.com/")
    End Sub

    Private Sub LinkWindows10_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkWindows10.LinkClicked
        Process.Start("https://www.tenforums.com/")
    End Sub

    Private Sub BtBack_Click(sender As Object, e As EventArgs) Handles BtBack.Click
        ' Info is shown before this form closes, so another window is already visible when this
        ' one goes away.
        Info.Show()
        Me.Close()
    End Sub
End Class
