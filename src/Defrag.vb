Public Class Defrag
    ''' <summary>
    ''' Starts a defragmenter from the standard Program Files locations and moves between
    ''' maintenance screens. The launch handler builds two candidate paths and tries the 64-bit one
    ''' before the x86 one. It reports by message box when neither path exists or when starting
    ''' fails. The other buttons either show another form and close this one, or simply close.
    ''' </summary>
    Private Sub BtDefraggler_Click(sender As Object, e As EventArgs) Handles BtDriveDefrag.Click

        Try

            Dim progName As String = "Defraggler\Defraggler64.exe"
            ' ProgramW6432 names the 64-bit Program Files folder even to a 32-bit process, to which
            ' ProgramFiles gives the x86 one; it is unset on 32-bit Windows.
            Dim pathToProg As String = System.IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), progName)
            ' Appends " (x86)" to the same root, so C:\Program Files becomes C:\Program Files
            ' (x86) before progName is joined on.
            Dim pathToProg86 As String = System.IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)) + " (x86)", progName)

            ' Only the first existing path is started, so a 64-bit install wins when both exist.
            If (System.IO.File.Exists(pathToProg)) Then
                Process.Start(pathToProg)
            ElseIf (System.IO.File.Exists(pathToProg86)) Then
                Process.Start(pathToProg86)
            Else
                MsgBox("Defraggler not found")
            End If

        Catch error1 As Exception
            ' Reached when a path lookup or Process.Start throws, as distinct from the plain
            ' not-found case above.
            MsgBox("Program is either not installed or is installed in the wrong location." & vbCrLf & "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find Defraggler")
        End Try
    End Sub

    Private Sub BtBack_Click(sender As Object, e As EventArgs) Handles BtBack.Click
        Maintenace.Show()
        Me.Close()
    End Sub

    Private Sub BtRegistryDefrag_Click(sender As Object, e As EventArgs) Handles BtRegistryDefrag.Click
        RegistryDefrag.Show()
        Me.Close()
    End Sub

    Private Sub BtMain_Click(sender As Object, e As EventArgs) Handles BtMain.Click
        Me.Close()
    End Sub
End Class
