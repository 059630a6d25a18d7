''' <summary>
''' Starts one of two registry tools by looking for its executable under the 64-bit Program Files
''' folder, then under the same folder name with " (x86)" appended. Each tool button builds both
''' candidate paths from a fixed relative path, launches the first that exists, and otherwise shows
''' a not-found message. A failure while starting falls into the exception branch, which shows a
''' longer install hint. The other two buttons leave the form, and one of them reopens the Defrag
''' form first.
''' </summary>
Public Class RegistryDefrag

    Private Sub BtWindMend_Click(sender As Object, e As EventArgs) Handles BtWindMend.Click
        Try
            ' The relative path is joined under both candidate roots below; if ProgramW6432 is
            ' C:\Program Files, the second candidate becomes C:\Program Files
            ' (x86)\WinMend\Registry Defrag\RegistryDefrag.exe.
            Dim relativePath As String = "WinMend\Registry Defrag\RegistryDefrag.exe"

            ' Try Program Files first
            ' ProgramW6432 names the 64-bit Program Files folder even to a 32-bit process, to which
            ' ProgramFiles gives the x86 one; it is unset on 32-bit Windows.
            Dim programPath1 As String = System.IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), relativePath)

            ' Try Program Files (x86)
            Dim programPath2 As String = System.IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)) & " (x86)", relativePath)

            ' The 64-bit location wins when the tool exists in both places, so only one copy is
            ' started.
            If System.IO.File.Exists(programPath1) Then
                System.Diagnostics.Process.Start(programPath1)
            ElseIf System.IO.File.Exists(programPath2) Then
                System.Diagnostics.Process.Start(programPath2)
            Else
                MsgBox("WinMend Registry Defrag not found")
            End If
        Catch ex As Exception
            ' Reached when an exception escapes, for example when the file exists but
            ' Process.Start cannot launch it; a missing file goes to the plain message above
            ' instead.
            MsgBox("Program is either not installed or is installed in the wrong location." & vbNewLine & _
                     "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find WinMend Registry Defrag")
        End Try
    End Sub

    ''' <summary>
    ''' Same lookup order and messages as the WinMend button, with only the relative path and the
    ''' texts changed.
    ''' </summary>
    Private Sub BtTweaking_Click(sender As Object, e As EventArgs) Handles BtTweaking.Click
        Try
            Dim relativePath As String = "Tweaking.com\Registry Compressor\RegistryCompressor.exe"

            ' Try Program Files first
            Dim programPath1 As String = System.IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), relativePath)

            ' Try Program Files (x86)
            Dim programPath2 As String = System.IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)) & " (x86)", relativePath)

            If System.IO.File.Exists(programPath1) Then
                System.Diagnostics.Process.Start(programPath1)
            ElseIf System.IO.File.Exists(programPath2) Then
                System.Diagnostics.Process.Start(programPath2)
            Else
                MsgBox("Tweaking.com Registry Compressor not found")
            End If
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbNewLine & _
                     "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find Tweaking.com Registry Compressor")
        End Try
    End Sub

    Private Sub BtBack_Click(sender As Object, e As EventArgs) Handles BtBack.Click
        ' Back returns to the Defrag form, unlike the main button, which only closes this one.
        Defrag.Show()
        Me.Close()
    End Sub

    Private Sub BtMain_Click(sender As Object, e As EventArgs) Handles BtMain.Click
        Me.Close()
    End Sub
End Class
