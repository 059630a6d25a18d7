''' <summary>
''' InfoDefrag is an information form about defragmenting. One link opens a web page, two links open
''' further forms, and the button closes this form.
''' </summary>
Public Class InfoDefrag

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("https://www.lifewire.com/how-often-should-you-defrag-3976922")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Show leaves this form open, so both windows remain on screen.
        DefinitionOfDefrag.Show()
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        DefragAndSSDs.Show()
    End Sub
End Class
