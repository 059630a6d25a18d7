''' <summary>
''' Offers buttons that launch three cleanup tools from Program Files, links that open information
''' forms, and navigation buttons. Each launch handler combines a relative path with the 64-bit
''' Program Files folder and with its " (x86)" counterpart, starts whichever exists first, shows a
''' short notice if neither does, and shows a fuller exclamation message if anything throws. The
''' back button reopens Maintenace before closing this form, while the main button only closes it.
''' </summary>
Public Class SystemCleanup

    ''' <summary>
    ''' The load handler does nothing, so the form shows only what its designer sets up.
    ''' </summary>
    Private Sub SystemCleanup_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

#Region "Buttons"

    Private Sub BtCCleaner_Click(sender As Object, e As EventArgs) Handles BtCCleaner.Click
        Try
            ' Unlike the AZFL+ tools, this path points at a CCleaner folder directly under Program
            ' Files.
            Dim Link As String = "CCleaner\CCleaner.exe"
            ' ProgramW6432 names the 64-bit Program Files folder even to a 32-bit process, to which
            ' ProgramFiles gives the x86 one; it is unset on 32-bit Windows.
            Dim Drive64 As String = IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), Link)
            ' With ProgramW6432 set to C:\Program Files, Drive64 is C:\Program
            ' Files\CCleaner\CCleaner.exe and Drive32 is C:\Program Files
            ' (x86)\CCleaner\CCleaner.exe.
            Dim Drive32 As String = IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)) & " (x86)", Link)

            ' The 64-bit location wins when both files exist.
            If (IO.File.Exists(Drive64)) Then
                Process.Start(Drive64)
            ElseIf (IO.File.Exists(Drive32)) Then
                Process.Start(Drive32)
            Else
                MsgBox("CCleaner not found")
            End If
        Catch ex As Exception
            ' Only exceptions land here, for example from Process.Start; a missing file takes the
            ' MsgBox branch above instead.
            MsgBox("Program is either not installed or is installed in the wrong location." & vbNewLine & "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find CCleaner")
        End Try
    End Sub

    Private Sub BtDecrapifier_Click(sender As Object, e As EventArgs) Handles BtDecrapifier.Click
        Try
            ' Like the rootkit tools, this one is looked up in the AZFL+ folder rather than a
            ' folder of its own.
            Dim Link As String = "AZFL+\pc-decrapifier.exe"
            Dim Drive64 As String = IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), Link)
            Dim Drive32 As String = IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)) & " (x86)", Link)

            If (IO.File.Exists(Drive64)) Then
                Process.Start(Drive64)
            ElseIf (IO.File.Exists(Drive32)) Then
                Process.Start(Drive32)
            Else
                MsgBox("PC-Decrapifier not found")
            End If
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbNewLine & "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find PC-Decrapifier")
        End Try
    End Sub

    Private Sub BtWise_Click(sender As Object, e As EventArgs) Handles BtWise.Click
        Try
            ' The relative path is two folders deep; Path.Combine appends it whole, so the
            ' separators inside it stay as written.
            Dim Link As String = "Wise\Wise Disk Cleaner\WiseDiskCleaner.exe"
            Dim Drive64 As String = IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), Link)
            Dim Drive32 As String = IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)) & " (x86)", Link)

            If (IO.File.Exists(Drive64)) Then
                Process.Start(Drive64)
            ElseIf (IO.File.Exists(Drive32)) Then
                Process.Start(Drive32)
            Else
                MsgBox("Wise Disk Cleaner not found")
            End If
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbNewLine & "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find Wise Disk Cleaner")
        End Try
    End Sub

    Private Sub BtBack_Click(sender As Object, e As EventArgs) Handles BtBack.Click
        ' Maintenace is shown before this form closes, moving navigation back one level.
        Maintenace.Show()
        Me.Close()
    End Sub

    Private Sub BtMain_Click(sender As Object, e As EventArgs) Handles BtMain.Click
        ' Closes without opening any other form.
        Me.Close()
    End Sub


#End Region

#Region "Other"

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The info form opens alongside this one, which stays open.
        InfoCleaningRegistry.Show()
    End Sub

    ''' <summary>
    ''' This form stays open behind InfoWiseDiskCleaner.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        InfoWiseDiskCleaner.Show()
    End Sub

#End Region

End Class
