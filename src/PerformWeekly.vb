' Launches three separately installed scanning tools from buttons and opens two information forms
' from links. Each launch handler builds one path under the native Program Files folder and a
' second under that folder with " (x86)" appended. It tries them in that order and starts the
' first that exists. A missing file gives a short message, while any exception is caught and shown
' with a longer hint. The handlers share no state.
Imports System.IO

Public Class PerformWeekly

    Private Sub BtMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtMain.Click
        ' Closes only this form; the handlers keep no fields, so nothing needs saving first.
        Me.Close()
    End Sub

    Private Sub BtMalwarebytes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtMalwarebytes.Click
        Try
            Dim programPath As String = "Malwarebytes\Anti-Malware\mbam.exe"
            Dim PathXP As String
            Dim PathWIN7 As String

            ' ProgramW6432 names the 64-bit Program Files folder even to a 32-bit process, to which
            ' ProgramFiles gives the x86 one; it is unset on 32-bit Windows.
            PathXP = Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), programPath)
            ' Appending " (x86)" to the native folder gives the 32-bit folder on 64-bit Windows,
            ' e.g. "C:\Program Files" becomes "C:\Program Files (x86)". On 32-bit Windows the base
            ' is ProgramFiles, so this candidate matches only if such a folder exists there.
            PathWIN7 = Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)) + " (x86)", programPath)

            '' Run MBAM using specific functions.
            If File.Exists(PathXP) Then
                ' The file is checked before it is started, so a file removed in between, or one
                ' that fails to launch, raises an exception handled by the Catch block rather than
                ' the not-found message.
                System.Diagnostics.Process.Start(PathXP)
            ElseIf File.Exists(PathWIN7) Then
                System.Diagnostics.Process.Start(PathWIN7)
            Else
                '' Sorry, MBAM is either not installed or is installed in a custom location.
                MsgBox("Malwarebytes AntiMalware not found")
            End If
        Catch ex As Exception
            ' Reached only on an exception, not when both paths are missing; the text spans two
            ' lines via vbNewLine and shows an exclamation icon.
            MsgBox("Program is either not installed or is installed in the wrong location." + vbNewLine + _
           "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, _
           "AZFL+ cannot find Malwarebytes AntiMalware")
        End Try

    End Sub

    Private Sub BtSuper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtSuper.Click
        Try
            Dim programPath As String = "SUPERAntiSpyware\SUPERAntiSpyware.exe"
            Dim PathXP As String
            Dim PathWIN7 As String

            PathXP = Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), programPath)
            ' Same two-candidate lookup as above; if both copies exist, the one under the native
            ' folder runs.
            PathWIN7 = Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)) + " (x86)", programPath)

            '' Run SUPER using specific functions.
            If File.Exists(PathXP) Then
                System.Diagnostics.Process.Start(PathXP)
            ElseIf File.Exists(PathWIN7) Then
                System.Diagnostics.Process.Start(PathWIN7)
            Else
                '' Sorry, SUPER is either not installed or is installed in a custom location.
                MsgBox("SUPERAntiSpyware not found")
            End If
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." + vbNewLine + _
            "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, _
            "AZFL+ cannot find SUPERAntiSpyware")
        End Try
    End Sub

    Private Sub BtRootkit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtRootkit.Click
        Try
            ' Unlike the other two tools, this executable is looked for inside an "AZFL+\mbar"
            ' subfolder of either Program Files folder.
            Dim programPath As String = "AZFL+\mbar\mbar.exe"
            Dim PathXP As String
            Dim PathWIN7 As String

            PathXP = Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), programPath)
            PathWIN7 = Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)) + " (x86)", programPath)

            '' Run MBAR using specific functions.
            If File.Exists(PathXP) Then
                System.Diagnostics.Process.Start(PathXP)
            ElseIf File.Exists(PathWIN7) Then
                System.Diagnostics.Process.Start(PathWIN7)
            Else
                '' Sorry, MBAR is either not installed or is installed in a custom location.
                MsgBox("Malwarebytes Anti-Rootkit not found")
            End If
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." + vbNewLine + _
            "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, _
            "AZFL+ cannot find Malwarebytes Anti-Rootkit")
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Show opens the form non-modally, so this form stays usable while the information is
        ' displayed.
        InfoMalwareScan.Show()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Same non-modal display, here for the rootkit information form.
        InfoRootkit.Show()
    End Sub
End Class
