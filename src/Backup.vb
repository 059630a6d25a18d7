''' <summary>
''' The tool button looks for its exe under Program Files, then under the same folder name with "
''' (x86)" appended. The first match is started.
''' </summary>
Public Class Backup

    Private Sub BtBack_Click(sender As Object, e As EventArgs) Handles BtBack.Click
        Security.Show()
        Me.Close()
    End Sub

    Private Sub BtMacrium_Click(sender As Object, e As EventArgs) Handles BtMacrium.Click
        Try
            Dim Link As String = "Macrium\Reflect\Reflect.exe"
            ' ProgramW6432 names the 64-bit Program Files folder even to a 32-bit process, to which
            ' ProgramFiles gives the x86 one; it is unset on 32-bit Windows.
            Dim Drive64 As String = IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), Link)
            Dim Drive32 As String = IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)) & " (x86)", Link)

            If (IO.File.Exists(Drive64)) Then
                Process.Start(Drive64)
            ElseIf (IO.File.Exists(Drive32)) Then
                Process.Start(Drive32)
            Else
                MsgBox("Macrium Reflect not found")
            End If
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbNewLine & "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find Macrium Reflect")
        End Try
    End Sub

    Private Sub BtMain_Click(sender As Object, e As EventArgs) Handles BtMain.Click
        Me.Close()
    End Sub

End Class
