''' <summary>
''' Hub for security tasks: most buttons show another form and close this one, and two buttons
''' launch installed external programs. For those two, a 64-bit Program Files path is tried first
''' and then the same path with " (x86)" added. A plain message appears if neither file exists, and
''' a warning box appears if anything throws.
''' </summary>
Public Class Security

    Private Sub Security_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub Malware_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTMalware.Click
        MalwareScans.Show()
        Me.Close()
    End Sub

    Private Sub Rootkit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtRootkit.Click
        Rootkit.Show()
        Me.Close()
    End Sub

    Private Sub SpywareBlaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtSpywareBlaster.Click
        Try
            Dim programPath As String = "SpywareBlaster\spywareblaster.exe"
            ' ProgramW6432 names the 64-bit Program Files folder even to a 32-bit process, to which
            ' ProgramFiles gives the x86 one; it is unset on 32-bit Windows.
            Dim PathProgramFiles As String = System.IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), programPath)
            ' The x86 candidate is built by appending " (x86)" to the 64-bit folder name, so
            ' "C:\Program Files" gives "C:\Program Files (x86)\SpywareBlaster\spywareblaster.exe".
            Dim PathProgramFilesX86 As String = System.IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)) + " (x86)", programPath)
            ' Existence is checked before starting, so Process.Start only receives a file that was
            ' found, and the 64-bit copy wins when both are present.
            If IO.File.Exists(PathProgramFiles) Then
                Process.Start(PathProgramFiles)
            ElseIf IO.File.Exists(PathProgramFilesX86) Then
                Process.Start(PathProgramFilesX86)
            Else : MsgBox("SpywareBlaster not found")
            End If

        Catch ex As Exception
            ' Any exception from building the paths or starting the process ends up here, for
            ' example a file removed between the check and the launch, and it is shown as a
            ' warning instead of escaping the click handler.
            MsgBox("Program is either not installed or is installed in the wrong location." & vbCrLf & "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find SpywareBlaster")
        End Try
    End Sub

    Private Sub Software_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtUpdateSoftware.Click
        Try
            Dim programPath As String = "Secunia\PSI\psi.exe"
            ' Same two-location lookup as SpywareBlaster with a different relative path; with
            ' ProgramW6432 set to "C:\Program Files", "C:\Program Files\Secunia\PSI\psi.exe" is
            ' tried first.
            Dim PathProgramFiles As String = System.IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), programPath)
            Dim PathProgramFilesX86 As String = System.IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)) + " (x86)", programPath)
            If IO.File.Exists(PathProgramFiles) Then
                Process.Start(PathProgramFiles)
            ElseIf IO.File.Exists(PathProgramFilesX86) Then
                Process.Start(PathProgramFilesX86)
            Else : MsgBox("PSI Software Inspector not found")
            End If

        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbCrLf & "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find PSI Software Inspector")
        End Try
    End Sub

    Private Sub Main_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtMain.Click
        ' This handler shows MainConsole before closing, whereas the main button on the
        ' maintenance form only closes that form.
        MainConsole.Show()
        Me.Close()
    End Sub

    Private Sub BtBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtBackup.Click
        Backup.Show()
        Me.Close()
    End Sub

    Private Sub BtVirus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtVirus.Click
        VirusScan.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The link label follows the same show-then-close pattern as the buttons.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ExtraSecurity.Show()
        Me.Close()
    End Sub
End Class
