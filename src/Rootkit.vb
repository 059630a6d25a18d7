''' <summary>
''' Gives two buttons that each launch a rootkit scanner stored under an AZFL+ folder in Program
''' Files, plus two navigation buttons. Each launch handler builds a 64-bit and an x86 candidate
''' path from the same base, starts the first one that exists, and otherwise reports the tool
''' missing. The back button returns to the Security form, while the main button only closes this
''' one.
''' </summary>
Public Class Rootkit


    Private Sub BtBack_Click(sender As Object, e As EventArgs) Handles BtBack.Click
        ' Security is shown before this form closes, so navigation moves back one level instead of
        ' just ending at this form.
        Security.Show()
        Me.Close()
    End Sub

    Private Sub BtMBAR_Click(sender As Object, e As EventArgs) Handles BtMBAR.Click
        Try
            Dim Link As String = "AZFL+\mbar.exe"
            ' ProgramW6432 names the 64-bit Program Files folder even to a 32-bit process, to which
            ' ProgramFiles gives the x86 one; it is unset on 32-bit Windows.
            Dim Drive64 As String = IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), Link)
            ' Drive32 appends " (x86)" to the same base, so with a base of C:\Program Files it
            ' becomes C:\Program Files (x86)\AZFL+\mbar.exe.
            Dim Drive32 As String = IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)) & " (x86)", Link)

            ' Drive64 is tested first, so when both copies exist the one in the 64-bit folder is
            ' started.
            If (IO.File.Exists(Drive64)) Then
                Process.Start(Drive64)
            ElseIf (IO.File.Exists(Drive32)) Then
                Process.Start(Drive32)
            Else
                MsgBox("Malwarebytes Anti-Rootkit not found")
            End If
        Catch ex As Exception
            ' Reached only when something throws, such as Process.Start failing to launch a file
            ' that exists; a plainly absent file gets the shorter message above.
            MsgBox("Program is either not installed or is installed in the wrong location." & vbNewLine & "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find Malwarebytes Anti-Rootkit")
        End Try
    End Sub

    Private Sub BtTDSSKiller_Click(sender As Object, e As EventArgs) Handles BtTDSSKiller.Click
        Try
            Dim Link As String = "AZFL+\TDSSKiller.exe"
            Dim Drive64 As String = IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), Link)
            Dim Drive32 As String = IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)) & " (x86)", Link)

            If (IO.File.Exists(Drive64)) Then
                Process.Start(Drive64)
            ElseIf (IO.File.Exists(Drive32)) Then
                Process.Start(Drive32)
            Else
                MsgBox("TDSSKiller not found")
            End If
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbNewLine & "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find TDSSKiller")
        End Try
    End Sub

    Private Sub BtMain_Click(sender As Object, e As EventArgs) Handles BtMain.Click
        ' Closes without opening any other form, unlike the back button.
        Me.Close()
    End Sub


End Class
