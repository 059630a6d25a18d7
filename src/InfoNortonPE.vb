''' <summary>
''' Clicking Button1 closes this form, its only coded behaviour.
''' </summary>
Public Class InfoNortonPE

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
