''' <summary>
''' Provides three buttons that each start an installed maintenance tool, three links that each show
''' a matching information window, and a button that closes this window. Each launch handler builds
''' two candidate paths under the Program Files folder, starts the first one that exists, reports
''' when neither exists, and shows a longer warning if starting throws. The handlers share no state.
''' </summary>
Public Class PerformMonthly

    Private Sub BtMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtMain.Click
        ' Close acts only on this window; the windows shown by the links are not closed here.
        Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        InfoDefrag.Show()
    End Sub

    Private Sub BtDefrag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtDefrag.Click

        Try
            Dim SubPath As String = "Defraggler\Defraggler64.exe"
            ' ProgramW6432 names the 64-bit Program Files folder even to a 32-bit process, to which
            ' ProgramFiles gives the x86 one; it is unset on 32-bit Windows.
            Dim Path1 As String = IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), SubPath)
            ' The second candidate adds " (x86)" to the same base folder, so a base of C:\Program
            ' Files yields C:\Program Files (x86)\Defraggler\Defraggler64.exe.
            Dim Path2 As String = IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)) & " (x86)", SubPath)

            ' The 64-bit location is checked first, so if both copies exist, the one in the base
            ' folder is the one started.
            If IO.File.Exists(Path1) Then
                Process.Start(Path1)
            ElseIf IO.File.Exists(Path2) Then
                Process.Start(Path2)
            Else
                ' File.Exists returns False rather than throwing for a missing or inaccessible
                ' path, so an absent program ends up here, not in the Catch.
                MsgBox("Defraggler not found")
            End If

        Catch ex As Exception
            ' Reached when building a path or calling Process.Start throws, for example when the
            ' file exists but cannot be launched; the exception detail is dropped.
            MsgBox("Program is either not installed or is installed in the wrong location." & vbNewLine & _
                   "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find Defraggler")
        End Try
    End Sub
    Private Sub BtUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtUpdate.Click

        Try
            Dim SubPath As String = "Secunia\PSI\psi.exe"
            ' Same two-location lookup as the Defraggler button, with only the subfolder and
            ' executable changed.
            Dim Path1 As String = IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), SubPath)
            Dim Path2 As String = IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)) & " (x86)", SubPath)

            If IO.File.Exists(Path1) Then
                Process.Start(Path1)
            ElseIf IO.File.Exists(Path2) Then
                Process.Start(Path2)
            Else
                MsgBox("PSI Software Inspector not found")
            End If

        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbNewLine & _
                   "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find PSI Software Inspector")
        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        InfoUpdateSoftware.Show()
    End Sub

    Private Sub SpywareBlaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpywareBlaster.Click
        Try
            Dim SubPath As String = "SpywareBlaster\spywareblaster.exe"
            ' Same lookup again; a change to the search order has to be repeated in all three
            ' handlers to keep them consistent.
            Dim Path1 As String = IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), SubPath)
            Dim Path2 As String = IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)) & " (x86)", SubPath)

            If IO.File.Exists(Path1) Then
                Process.Start(Path1)
            ElseIf IO.File.Exists(Path2) Then
                Process.Start(Path2)
            Else
                MsgBox("SpywareBlaster not found")
            End If

        Catch ex As Exception
            ' The title names the program so the user can tell which of the three launches failed.
            MsgBox("Program is either not installed or is installed in the wrong location." & vbNewLine & _
                   "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find SpywareBlaster")

        End Try
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        InfoSpywareBlaster.Show()
    End Sub
End Class
