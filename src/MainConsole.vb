''' <summary>
''' The main window. Each button shows its page over this one, which stays open; closing this
''' window ends the program.
''' </summary>
Public Class MainConsole

    ''' <summary>
    ''' Each handler only shows its page's default instance and leaves this window open. A page
    ''' closed earlier has been disposed, so My.Forms makes a fresh instance on the next click.
    ''' </summary>
    Private Sub BtSecurity_Click(sender As Object, e As EventArgs) Handles BtSecurity.Click
        Security.Show()
    End Sub

    Private Sub BtMaintenance_Click(sender As Object, e As EventArgs) Handles BtMaintenance.Click
        Maintenace.Show()
    End Sub

    Private Sub BtMoreUtilities_Click(sender As Object, e As EventArgs) Handles BtMoreUtilities.Click
        MoreUtilities.Show()
    End Sub

    Private Sub BtInfo_Click(sender As Object, e As EventArgs) Handles BtInfo.Click
        Info.Show()
    End Sub

    Private Sub BtDownloadSites_Click(sender As Object, e As EventArgs) Handles BtDownloadSites.Click
        DownloadSites.Show()
    End Sub

    Private Sub BtDaily_Click(sender As Object, e As EventArgs) Handles BtDaily.Click
        PerformDaily.Show()
    End Sub

    Private Sub BtWeekly_Click(sender As Object, e As EventArgs) Handles BtWeekly.Click
        PerformWeekly.Show()
    End Sub

    Private Sub BtMonthly_Click(sender As Object, e As EventArgs) Handles BtMonthly.Click
        PerformMonthly.Show()
    End Sub

    Private Sub BtUpdates_Click(sender As Object, e As EventArgs) Handles BtUpdates.Click
        Updates.Show()
    End Sub

    Private Sub BtAbout_Click(sender As Object, e As EventArgs) Handles BtAbout.Click
        ' About leads to pages that pass between themselves by showing the next page and closing
        ' the current one, while this console stays underneath.
        About.Show()
    End Sub
End Class
