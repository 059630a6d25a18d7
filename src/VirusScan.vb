' Windows Forms page that launches one of two external scanning tools or moves to other pages.
' Each launch handler builds two candidate paths from the 64-bit Program Files folder, tries the
' plain folder first and the " (x86)" variant second, and starts the first file that exists. If
' neither file exists, or starting it throws, a message box is shown instead. The navigation
' handlers show the target form before closing this one.
Imports System.IO

Public Class VirusScan

    Private Sub BtBack_Click(sender As Object, e As EventArgs) Handles BtBack.Click
        Security.Show()
        Me.Close()
    End Sub

    Private Sub BtSophos_Click(sender As Object, e As EventArgs) Handles BtSophos.Click
        Try
            Dim programPath As String = "Sophos\Sophos Virus Removal Tool\SVRTgui.exe"

            ' ProgramW6432 names the 64-bit Program Files folder even to a 32-bit process, to which
            ' ProgramFiles gives the x86 one; it is unset on 32-bit Windows.
            Dim path1 As String = Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), programPath)
            ' Appending " (x86)" to the folder name means "C:\Program Files" yields "C:\Program
            ' Files (x86)\" followed by the relative path, which covers 32-bit installs on 64-bit
            ' Windows.
            Dim path2 As String = Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)) & " (x86)", programPath)
            If File.Exists(path1) Then
                Process.Start(path1)
            ElseIf File.Exists(path2) Then
                Process.Start(path2)
            Else
                MsgBox("Sophos Virus Removal Tool not found")
            End If
        Catch ex As Exception
            ' Reached only when something in the Try throws, such as Process.Start failing on a
            ' file that exists; the plain "not found" message above handles missing files without
            ' an exception.
            MsgBox("Program is either not installed or is installed in the wrong location." & vbNewLine & _
                   "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find Sophos Virus Removal Tool")
        End Try
    End Sub

    Private Sub BtMain_Click(sender As Object, e As EventArgs) Handles BtMain.Click
        ' Closes this page without opening another one, unlike the Back handler.
        Me.Close()

    End Sub

    Private Sub BtNorton_Click(sender As Object, e As EventArgs) Handles BtNorton.Click
        Try
            ' The same two-folder search runs as for the first tool, but the relative path sits
            ' under an AZFL+ folder.
            Dim programPath As String = "AZFL+\NPE.exe"

            Dim path1 As String = Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), programPath)
            Dim path2 As String = Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)) & " (x86)", programPath)
            If File.Exists(path1) Then
                Process.Start(path1)
            ElseIf File.Exists(path2) Then
                Process.Start(path2)
            Else
                MsgBox("Norton Power Eraser not found")
            End If
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbNewLine & _
                    "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find Norton Power Eraser")
        End Try
    End Sub

    Private Sub LLinfoNorton_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LLinfoNorton.LinkClicked
        InfoNortonPE.Show()
    End Sub

    Private Sub LLinfoSophos_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LLinfoSophos.LinkClicked
        InfoSophosVRT.Show()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the second scan page and then closes this one.
        VirusScan2.Show()
        Me.Close()
    End Sub

End Class
