' Lets the user launch one of two installed uninstaller programs, or leave this form. Each launch
' handler builds a 64-bit and an x86 Program Files path for its executable. It starts the first
' one that exists and otherwise shows a not-found message. The two handlers share no state; each
' repeats the same lookup with its own relative path.
Imports System.IO
Public Class Uninstall
    Private Sub BtRevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtRevo.Click

        Try

            Dim appName As String = "VS Revo Group\Revo Uninstaller\Revounin.exe"
            ' ProgramW6432 names the 64-bit Program Files folder even to a 32-bit process, to which
            ' ProgramFiles gives the x86 one; it is unset on 32-bit Windows.
            Dim p64path = Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), appName)
            ' With ProgramW6432 set to C:\Program Files this yields C:\Program Files (x86)\VS Revo
            ' Group\Revo Uninstaller\Revounin.exe; without it, the suffix is added to whatever
            ' ProgramFiles returns.
            Dim p32path = Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)) + " (x86)", appName)

            ' The 64-bit location is tested first, so if both copies exist only that one is
            ' started.
            If File.Exists(p64path) = True Then
                Process.Start(p64path)

            ElseIf File.Exists(p32path) = True Then
                Process.Start(p32path)

            Else
                ' Reached only when neither file exists; this plain message differs from the one
                ' in the Catch block.
                MsgBox("Revo Uninstaller not found")

            End If

        Catch ex As Exception
            ' A failure to start lands here rather than in the Else branch. It shows this warning
            ' with the exclamation icon.
            MsgBox("Program is either not installed or is installed in the wrong location." & vbCrLf & "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find Revo Uninstaller")

        End Try

    End Sub

    Private Sub BtBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtBack.Click
        ' Shows the Maintenace form before closing this one, so the user lands back on it; BtMain
        ' below only closes.
        Maintenace.Show()
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try

            Dim appName As String = "AZFL+\geek.exe"
            ' Same lookup and order as the Revo handler, here for AZFL+\geek.exe.
            Dim p64path = Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), appName)
            Dim p32path = Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)) + " (x86)", appName)

            If File.Exists(p64path) = True Then
                Process.Start(p64path)

            ElseIf File.Exists(p32path) = True Then
                Process.Start(p32path)

            Else
                MsgBox("Geek Uninstaller not found")

            End If

        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbCrLf & "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find Geek Uninstaller")

        End Try

    End Sub

    Private Sub BtMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtMain.Click
        Me.Close()
    End Sub
End Class
