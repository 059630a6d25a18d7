''' <summary>
''' Navigation form whose buttons open the cleanup, defrag or uninstall form and then close this
''' one, while the main button only closes it.
''' </summary>
Public Class Maintenace


    Private Sub Cleanup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtCleanup.Click
        ' The next form is shown before this one closes, so a window stays open throughout the
        ' switch.
        SystemCleanup.Show()
        Me.Close()
    End Sub

    Private Sub Defrag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtDefrag.Click
        Defrag.Show()
        Me.Close()
    End Sub

    Private Sub Uninstall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtUninstall.Click
        Uninstall.Show()
        Me.Close()
    End Sub

    Private Sub Backup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Main_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtMain.Click
        Me.Close()
    End Sub

End Class
