''' <summary>
''' Page of the About section: Who We Are replaces it, and the Main button only closes it.
''' </summary>
Public Class About

    Private Sub BtWhoWeAre_Click(sender As Object, e As EventArgs) Handles BtWhoWeAre.Click
        WhoWeAre.Show()
        Me.Close()
    End Sub

    Private Sub BtMain_Click(sender As Object, e As EventArgs) Handles BtMain.Click
        Me.Close()
    End Sub
End Class
