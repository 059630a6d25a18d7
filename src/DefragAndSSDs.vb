''' <summary>
''' Window whose only coded action closes it when Button1 is clicked.
''' </summary>
Public Class DefragAndSSDs

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Close()
    End Sub
End Class
