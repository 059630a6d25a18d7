' Gives the user buttons that start two third-party maintenance tools, CCleaner and Zemana
' AntiMalware, from fixed install paths, and links that open information forms about them. Each
' launch handler builds two candidate paths, tries the 64-bit Program Files one before the x86
' one, and starts the first that exists. If neither exists it shows a short message, and any
' exception raised while resolving or starting falls to a Catch that shows a warning pointing to
' the program list.
Imports System.IO

Public Class PerformDaily
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub


    Private Sub BtCleanup_Click(sender As System.Object, e As System.EventArgs) Handles BtCleanup.Click


        ' Exceptions from the path lookups or Process.Start land in the Catch below, while a file
        ' that simply isn't there is reported by the Else branch instead.
        Try


            Dim ccleaner As String = "CCleaner\CCleaner.exe"
            ' ProgramW6432 names the 64-bit Program Files folder even to a 32-bit process, to which
            ' ProgramFiles gives the x86 one; it is unset on 32-bit Windows.
            Dim ccleanerProgramFiles = Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), ccleaner)
            ' Appends " (x86)" to the 64-bit folder, so C:\Program Files yields C:\Program Files
            ' (x86)\CCleaner\CCleaner.exe.
            Dim ccleanerProgramFilesx86 = Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)) & " (x86)", ccleaner)

            ' Check "Program Files" first
            If File.Exists(ccleanerProgramFiles) Then

                Process.Start(ccleanerProgramFiles)

                ' Then check "Program Files (x86)"
            ElseIf File.Exists(ccleanerProgramFilesx86) Then

                Process.Start(ccleanerProgramFilesx86)

            Else
                MsgBox("CCleaner not found")
            End If


        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbNewLine & "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find CCleaner")

        End Try

    End Sub

    Private Sub BtMalware_Click(sender As System.Object, e As System.EventArgs) Handles BtMalware.Click


        Try


            ' Unlike CCleaner, the portable Zemana executable is expected inside an AZFL+ folder,
            ' checked under the same two Program Files locations.
            Dim zemana As String = "AZFL+\Zemana.AntiMalware.Portable.exe"
            Dim zemanaProgramFiles = Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), zemana)
            Dim zemanaProgramFilesx86 = Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)) & " (x86)", zemana)

            ' Check "Program Files" first
            If File.Exists(zemanaProgramFiles) Then

                Process.Start(zemanaProgramFiles)

                ' Then check "Program Files (x86)"
            ElseIf File.Exists(zemanaProgramFilesx86) Then

                Process.Start(zemanaProgramFilesx86)

            Else
                MsgBox("Zemana AntiMalware not found")
            End If


        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbNewLine & "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find Zemana AntiMalware")

        End Try

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Show opens the form modelessly, so this form stays usable while it is open.
        InfoZAM.Show()
    End Sub


    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        InfoSystemCleanup.Show()
    End Sub
End Class
