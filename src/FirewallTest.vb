''' <summary>
''' Page that opens an online firewall test in the default browser through the shell; Back returns
''' to Extra Security, and Main only closes this page.
''' </summary>
Public Class FirewallTest

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("https://www.grc.com/shieldsup")
    End Sub

    Private Sub BtBack_Click(sender As Object, e As EventArgs) Handles BtBack.Click
        ExtraSecurity.Show()
        Me.Close()
    End Sub

    Private Sub BtMain_Click(sender As Object, e As EventArgs) Handles BtMain.Click
        Me.Close()
    End Sub
End Class
