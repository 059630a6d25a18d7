''' <summary>
''' Shows a read-only window whose back button only closes it again.
''' </summary>
Public Class InfoMBAE

    Private Sub BtBack_Click(sender As Object, e As EventArgs) Handles BtBack.Click
        Me.Close()
    End Sub

End Class
