''' <summary>
''' Info is a hub form that moves the user on to other help forms or web pages. Each navigation
''' button shows another form and then closes this one, while the link labels open pages in the
''' browser and leave this form open.
''' </summary>
Public Class Info
    Private Sub BtMain_Click(sender As Object, e As EventArgs) Handles BtMain.Click
        ' This button only closes the form. Unlike the other buttons, it opens nothing in its
        ' place.
        Me.Close()
    End Sub

    Private Sub BtForums_Click(sender As Object, e As EventArgs) Handles BtForums.Click
        ' The target form is shown before this one closes, so the switch to the next form leaves
        ' no gap.
        Forums.Show()
        Me.Close()
    End Sub

    Private Sub BtArticles_Click(sender As Object, e As EventArgs) Handles BtArticles.Click
        Articles.Show()
        Me.Close()
    End Sub

    Private Sub LL1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LL1.LinkClicked
        ' Process.Start with a web address has the shell open it in the default browser.
        System.Diagnostics.Process.Start("https://www.bleepingcomputer.com/forums/t/407147/answers-to-common-security-questions-best-practices/?p=2413189")
    End Sub

    Private Sub LL2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LL2.LinkClicked
        System.Diagnostics.Process.Start("https://askleo.com/internet_safety_7_steps_to_keeping_your_computer_safe_on_the_internet/")
    End Sub

    Private Sub BtDefinitions_Click(sender As Object, e As EventArgs) Handles BtDefinitions.Click
        Definitions.Show()
        Me.Close()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("https://www.lifewire.com/how-to-safely-download-install-software-2625183")
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("https://www.bleepingcomputer.com/tutorials/keep-your-computer-safe-online/")
    End Sub
End Class
