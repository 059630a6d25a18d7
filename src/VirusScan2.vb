''' <summary>
''' Navigation form for virus-scan material, where buttons either close it outright or show another
''' form first, and link labels pass web addresses to Process.Start.
''' </summary>
Public Class VirusScan2

    Private Sub BtBack_Click(sender As Object, e As EventArgs) Handles BtBack.Click
        ' VirusScan is shown through its default form instance before this form closes, so the
        ' user steps back to it.
        VirusScan.Show()
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://www.av-comparatives.org/wp-content/uploads/2017/07/avc_free_2017_en.pdf")
    End Sub


    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Process.Start("https://www.av-comparatives.org/")
    End Sub


    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Process.Start("https://www.pcmag.com/article2/0,2817,2388652,00.asp")
    End Sub

    ''' <summary>
    ''' Closes without showing any other form, unlike the back button and Button1.
    ''' </summary>
    Private Sub BtMain_Click(sender As Object, e As EventArgs) Handles BtMain.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Security.Show()
        Me.Close()
    End Sub

End Class
