''' <summary>
''' A form whose single button handler just closes the window.
''' </summary>
Public Class InfoWiseDiskCleaner

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
