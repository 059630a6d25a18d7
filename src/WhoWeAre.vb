''' <summary>
''' Navigation form that shows the contact, about, acknowledgement and read-me forms from its
''' buttons and link label.
''' </summary>
Public Class WhoWeAre

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' One click does two things: the contact form is shown, and a mailto address is also
        ' handed to Process.Start.
        ContactUs.Show()
        Process.Start("mailto:contact@mail.example")
    End Sub


    Private Sub BtBack_Click(sender As Object, e As EventArgs) Handles BtBack.Click
        About.Show()
        Me.Close()
    End Sub
 
    Private Sub BtAcknow_Click(sender As Object, e As EventArgs) Handles BtAcknow.Click
        ' Unlike the back and read-me buttons, this one does not close the current form, so both
        ' stay open.
        Acknowledgement.Show()
    End Sub

    Private Sub BtReadMe_Click(sender As Object, e As EventArgs) Handles BtReadMe.Click
        ReadMe.Show()
        Me.Close()
    End Sub

End Class
