''' <summary>
''' Window that closes itself when its back button is clicked.
''' </summary>
Public Class InfoWinPatrol

    Private Sub BtBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtBack.Click
        Me.Close()
    End Sub
End Class
