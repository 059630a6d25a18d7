''' <summary>
''' Read Me page: Back shows Who We Are again and closes this page; Main only closes it.
''' </summary>
Public Class ReadMe

    Private Sub BtBack_Click(sender As Object, e As EventArgs) Handles BtBack.Click
        WhoWeAre.Show()
        Me.Close()
    End Sub

    Private Sub BtMain_Click(sender As Object, e As EventArgs) Handles BtMain.Click
        Me.Close()
    End Sub
End Class
