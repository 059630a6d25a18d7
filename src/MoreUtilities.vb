''' <summary>
''' Offers one button per external utility and starts that utility if it is installed, or warns that
''' it cannot be found. Each launch handler follows the same path: it builds a full path under the
''' Program Files folders that fit the operating system's bitness, probes the 64-bit folder before
''' the x86 one, sets a local Check flag on a hit, then either starts the file or shows a warning
''' that names the tool. The handlers share no state and can run in any order. A close button and a
''' link to an information window complete the form.
''' </summary>
Public Class MoreUtilities

    ''' <summary>
    ''' Close raises the form's closing events first, and only then does the form go away.
    ''' </summary>
    Private Sub BtMain_Click(sender As Object, e As EventArgs) Handles BtMain.Click
        ' Close Form 
        Me.Close()
    End Sub

    ''' <summary>
    ''' Speccy is the only tool whose file name depends on the folder. The 64-bit folder is probed
    ''' for Speccy64.exe, while the x86 folder and a 32-bit OS are probed for Speccy.exe. For
    ''' example, on 64-bit Windows with ProgramW6432 set to C:\Program Files, the first probe is
    ''' C:\Program Files\Speccy\Speccy64.exe.
    ''' </summary>
    Private Sub Speccy_Click(sender As Object, e As EventArgs) Handles BtSpeccy.Click
        ' Holds the last path probed. It is read only when Check is True, so the path that gets
        ' started is always the one that passed File.Exists.
        Dim FullProgName As String
        ' Starts False so that a branch that finds nothing falls through to the warning without
        ' any extra assignment.
        Dim Check As Boolean = False
        ' Only the operating system's bitness is tested here, not the process's.
        If Environment.Is64BitOperatingSystem Then
            ' ProgramFiles is resolved for the bitness of this process: running as 32-bit on
            ' 64-bit Windows, it returns the x86 folder. ProgramW6432 names the 64-bit folder to
            ' both kinds of process, so this first check looks there.
            FullProgName = System.IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), "Speccy\Speccy64.exe")
            ' CHECK program files for 64 bit OS
            If System.IO.File.Exists(FullProgName) Then
                ' A hit in the 64-bit folder ends the search, so if both folders hold a copy, the
                ' x86 folder is never looked at.
                Check = True
            Else ' CHECK Program Files(x86) for 64 bit OS
                ' Reached only when the 64-bit probe fails. FullProgName is overwritten here, so
                ' the first candidate path is lost.
                FullProgName = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86), "Speccy\Speccy.exe")
                ' File.Exists returns False instead of throwing for a missing file, a malformed
                ' path or a folder the user cannot read, so each of these ends in the warning.
                If System.IO.File.Exists(FullProgName) Then
                    Check = True
                End If
            End If
        Else
            ' A 32-bit OS has a single Program Files folder, so one probe is enough and no
            ' fallback exists in this branch.
            FullProgName = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), "Speccy\Speccy.exe")
            ' CHECK program files for 32 bit OS
            If System.IO.File.Exists(FullProgName) Then
                Check = True
            End If
        End If
        ' If program is installed then open it
        If Check = True Then
            ' The path is absolute, so the file is found no matter what the current working
            ' directory of this program is.
            Process.Start(FullProgName)
        Else
            ' vbCrLf splits the text into two lines. The title is the only part that changes
            ' between handlers, and it tells the user which tool was missing.
            MsgBox("Program is either not installed or is installed in the wrong location." & vbCrLf & "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find Speccy")
        End If
    End Sub
    ''' <summary>
    ''' Uses the same probe order as Speccy, but looks inside an AZFL+\ProcessExplorer subfolder and
    ''' uses one file name for every candidate.
    ''' </summary>
    Private Sub BtProcessExplorer_Click(sender As Object, e As EventArgs) Handles BtProcessExplorer.Click
        Dim FullProgName As String
        ' Only the branches below can set this flag to True.
        Dim Check As Boolean = False
        ' This tests the OS, not the process, so a 32-bit build of this program on 64-bit Windows
        ' still takes this branch.
        If Environment.Is64BitOperatingSystem Then
            ' The two-argument If returns the variable's value unless it is Nothing, so when
            ' ProgramW6432 is not set, the path falls back to the ProgramFiles folder of this
            ' process.
            FullProgName = System.IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), "AZFL+\ProcessExplorer\procexp64.exe")
            ' CHECK program files for 64 bit OS
            If System.IO.File.Exists(FullProgName) Then
                Check = True
            Else ' CHECK Program Files(x86) for 64 bit OS
                ' A 32-bit process whose ProgramW6432 lookup fell back lands in the x86 folder on
                ' both probes, so the file is checked there twice.
                FullProgName = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86), "AZFL+\ProcessExplorer\procexp64.exe")
                If System.IO.File.Exists(FullProgName) Then
                    Check = True
                End If
            End If
        Else
            ' On a 32-bit OS, ProgramFiles is the only install folder, and it is probed once.
            FullProgName = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), "AZFL+\ProcessExplorer\procexp64.exe")
            ' CHECK program files for 32 bit OS
            If System.IO.File.Exists(FullProgName) Then
                Check = True
            End If
        End If
        ' If program is installed then open it
        If Check = True Then
            ' Starts the file that passed the check in whichever branch found it.
            Process.Start(FullProgName)
        Else
            ' Same warning text as the other handlers; only the title differs.
            MsgBox("Program is either not installed or is installed in the wrong location." & vbCrLf & "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find Process Explorer")
        End If
    End Sub
    ''' <summary>
    ''' AutoRuns is looked up directly inside the AZFL+ folder, with no subfolder. For example,
    ''' C:\Program Files\AZFL+\autoruns.exe is probed first on 64-bit Windows.
    ''' </summary>
    Private Sub BtAutoRuns_Click(sender As Object, e As EventArgs) Handles BtAutoRuns.Click
        Dim FullProgName As String
        Dim Check As Boolean = False
        If Environment.Is64BitOperatingSystem Then
            ' The relative part has no leading backslash. If it had one, Path.Combine would drop
            ' the folder in front of it and keep only the rooted part.
            FullProgName = System.IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), "AZFL+\autoruns.exe")
            ' CHECK program files for 64 bit OS
            If System.IO.File.Exists(FullProgName) Then
                Check = True
            Else ' CHECK Program Files(x86) for 64 bit OS
                ' Fallback probe in the x86 folder, using the same relative path as the first
                ' probe.
                FullProgName = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86), "AZFL+\autoruns.exe")
                If System.IO.File.Exists(FullProgName) Then
                    Check = True
                End If
            End If
        Else
            ' The single probe on a 32-bit OS.
            FullProgName = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), "AZFL+\autoruns.exe")
            ' CHECK program files for 32 bit OS
            If System.IO.File.Exists(FullProgName) Then
                Check = True
            End If
        End If
        ' If program is installed then open it
        If Check = True Then
            ' Reached only after one of the Exists checks above has passed.
            Process.Start(FullProgName)
        Else
            MsgBox("Program is either not installed or is installed in the wrong location." & vbCrLf & "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find AutoRuns")
        End If
    End Sub
    ''' <summary>
    ''' Looks for WhatInStartUp.exe inside the AZFL+ folder. LinkLabel1 at the end of the class
    ''' opens the information window for this tool.
    ''' </summary>
    Private Sub BtWhatInStartup_Click(sender As Object, e As EventArgs) Handles BtWhatInStartup.Click
        Dim FullProgName As String
        Dim Check As Boolean = False
        If Environment.Is64BitOperatingSystem Then
            ' Same bitness-aware choice of folder as the handlers above.
            FullProgName = System.IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), "AZFL+\WhatInStartUp.exe")
            ' CHECK program files for 64 bit OS
            If System.IO.File.Exists(FullProgName) Then
                Check = True
            Else ' CHECK Program Files(x86) for 64 bit OS
                ' Second chance, taken only when the 64-bit folder lacks the file.
                FullProgName = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86), "AZFL+\WhatInStartUp.exe")
                If System.IO.File.Exists(FullProgName) Then
                    Check = True
                End If
            End If
        Else
            FullProgName = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), "AZFL+\WhatInStartUp.exe")
            ' CHECK program files for 32 bit OS
            If System.IO.File.Exists(FullProgName) Then
                Check = True
            End If
        End If
        ' If program is installed then open it
        If Check = True Then
            ' Hands the full path to Process.Start without any arguments.
            Process.Start(FullProgName)
        Else
            MsgBox("Program is either not installed or is installed in the wrong location." & vbCrLf & "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find WhatInStartUp")
        End If
    End Sub
    ''' <summary>
    ''' AbiWord lives three levels down, in its own bin subfolder, so the relative path carries two
    ''' folder names before the file.
    ''' </summary>
    Private Sub BtAbiWord_Click(sender As Object, e As EventArgs) Handles BtAbiWord.Click
        Dim FullProgName As String
        Dim Check As Boolean = False
        If Environment.Is64BitOperatingSystem Then
            ' The space-underscore ending continues the statement onto the next line; the
            ' statement is unchanged by the split.
            FullProgName = System.IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), _
                                                  "AbiWord\bin\AbiWord.exe")
            ' CHECK program files for 64 bit OS
            If System.IO.File.Exists(FullProgName) Then
                Check = True
            Else ' CHECK Program Files(x86) for 64 bit OS
                ' Probes the x86 folder only after the 64-bit probe fails.
                FullProgName = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86), _
                                                      "AbiWord\bin\AbiWord.exe")
                If System.IO.File.Exists(FullProgName) Then
                    Check = True
                End If
            End If
        Else
            ' A 32-bit OS gets a single probe of the same relative path.
            FullProgName = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), _
                                                  "AbiWord\bin\AbiWord.exe")
            ' CHECK program files for 32 bit OS
            If System.IO.File.Exists(FullProgName) Then
                Check = True
            End If
        End If
        ' If program is installed then open it
        If Check = True Then
            ' Starts the AbiWord executable that was found.
            Process.Start(FullProgName)
        Else
            MsgBox("Program is either not installed or is installed in the wrong location." & vbCrLf & "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find AbiWord")
        End If
    End Sub

    ''' <summary>
    ''' Jarte is looked up in its own top-level folder, with the same two-folder search on 64-bit
    ''' Windows.
    ''' </summary>
    Private Sub BtJarte_Click(sender As Object, e As EventArgs) Handles BtJarte.Click
        Dim FullProgName As String
        Dim Check As Boolean = False
        If Environment.Is64BitOperatingSystem Then
            FullProgName = System.IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), _
                                                  "Jarte\Jarte.exe")
            ' CHECK program files for 64 bit OS
            If System.IO.File.Exists(FullProgName) Then
                Check = True
            Else ' CHECK Program Files(x86) for 64 bit OS
                ' Fallback to the x86 folder when the first probe misses.
                FullProgName = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86), _
                                                      "Jarte\Jarte.exe")
                If System.IO.File.Exists(FullProgName) Then
                    Check = True
                End If
            End If
        Else
            FullProgName = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), _
                                                  "Jarte\Jarte.exe")
            ' CHECK program files for 32 bit OS
            If System.IO.File.Exists(FullProgName) Then
                Check = True
            End If
        End If
        ' If program is installed then open it
        If Check = True Then
            ' Reached only when Check was set by one of the three probes.
            Process.Start(FullProgName)
        Else
            MsgBox("Program is either not installed or is installed in the wrong location." & vbCrLf & "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find Jarte")

        End If
    End Sub

    ''' <summary>
    ''' The relative path includes a fixed intermediate folder between Gnumeric and bin. Only an
    ''' install under exactly that folder name passes File.Exists, and any other layout ends in the
    ''' warning.
    ''' </summary>
    Private Sub BtGnumeric_Click(sender As Object, e As EventArgs) Handles BtGnumeric.Click
        Dim FullProgName As String
        Dim Check As Boolean = False
        If Environment.Is64BitOperatingSystem Then
            FullProgName = System.IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), _
                                                  "Gnumeric\1.12.17\bin\Spreadsheet.exe")
            ' CHECK program files for 64 bit OS
            If System.IO.File.Exists(FullProgName) Then
                Check = True
            Else ' CHECK Program Files(x86) for 64 bit OS
                ' The x86 probe repeats the same fixed intermediate folder.
                FullProgName = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86), _
                                                      "Gnumeric\1.12.17\bin\Spreadsheet.exe")
                If System.IO.File.Exists(FullProgName) Then
                    Check = True
                End If
            End If
        Else
            FullProgName = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), _
                                                  "Gnumeric\1.12.17\bin\Spreadsheet.exe")
            ' CHECK program files for 32 bit OS
            If System.IO.File.Exists(FullProgName) Then
                Check = True
            End If
        End If
        ' If program is installed then open it
        If Check = True Then
            ' Starts Spreadsheet.exe from the bin folder that was found.
            Process.Start(FullProgName)
        Else
            MsgBox("Program is either not installed or is installed in the wrong location." & vbCrLf & "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find Gnumeric Spreadsheet")
        End If
    End Sub

    ''' <summary>
    ''' The folder name contains a space. Process.Start takes the whole string as one file name
    ''' rather than a command line, so no quoting is needed.
    ''' </summary>
    Private Sub BtLockbox_Click(sender As Object, e As EventArgs) Handles BtLockbox.Click
        Dim FullProgName As String
        Dim Check As Boolean = False
        If Environment.Is64BitOperatingSystem Then
            FullProgName = System.IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), _
                                                  "My Lockbox\mylbx.exe")
            ' CHECK program files for 64 bit OS
            If System.IO.File.Exists(FullProgName) Then
                Check = True
            Else ' CHECK Program Files(x86) for 64 bit OS
                ' Fallback probe of the x86 folder.
                FullProgName = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86), _
                                                      "My Lockbox\mylbx.exe")
                If System.IO.File.Exists(FullProgName) Then
                    Check = True
                End If
            End If
        Else
            FullProgName = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), _
                                                  "My Lockbox\mylbx.exe")
            ' CHECK program files for 32 bit OS
            If System.IO.File.Exists(FullProgName) Then
                Check = True
            End If
        End If
        ' If program is installed then open it
        If Check = True Then
            ' Starts mylbx.exe from whichever folder matched.
            Process.Start(FullProgName)
        Else
            MsgBox("Program is either not installed or is installed in the wrong location." & vbCrLf & "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find My Lockbox")
        End If
    End Sub

    ''' <summary>
    ''' Both folder names in this relative path contain spaces, and they are handled the same way as
    ''' in the Lockbox path.
    ''' </summary>
    Private Sub BtWinMend_Click(sender As Object, e As EventArgs) Handles BtWinMend.Click
        Dim FullProgName As String
        Dim Check As Boolean = False
        If Environment.Is64BitOperatingSystem Then
            FullProgName = System.IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), _
                                                  "WinMend\Folder Hidden\FolderHidden.exe")
            ' CHECK program files for 64 bit OS
            If System.IO.File.Exists(FullProgName) Then
                Check = True
            Else ' CHECK Program Files(x86) for 64 bit OS
                ' Fallback probe in the x86 folder.
                FullProgName = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86), _
                                                      "WinMend\Folder Hidden\FolderHidden.exe")
                If System.IO.File.Exists(FullProgName) Then
                    Check = True
                End If
            End If
        Else
            FullProgName = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), _
                                                  "WinMend\Folder Hidden\FolderHidden.exe")
            ' CHECK program files for 32 bit OS
            If System.IO.File.Exists(FullProgName) Then
                Check = True
            End If
        End If
        ' If program is installed then open it
        If Check = True Then
            ' Starts FolderHidden.exe once it has been found.
            Process.Start(FullProgName)
        Else
            MsgBox("Program is either not installed or is installed in the wrong location." & vbCrLf & "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find WinMend Folder Hidden")
        End If
    End Sub

    ''' <summary>
    ''' Looks for 7zFM.exe, the file manager executable, rather than the command-line one. It
    ''' searches the 64-bit folder first on 64-bit Windows.
    ''' </summary>
    Private Sub Bt7Zip_Click(sender As Object, e As EventArgs) Handles Bt7Zip.Click
        Dim FullProgName As String
        Dim Check As Boolean = False
        If Environment.Is64BitOperatingSystem Then
            FullProgName = System.IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), _
                                                  "7-Zip\7zFM.exe")
            ' CHECK program files for 64 bit OS
            If System.IO.File.Exists(FullProgName) Then
                Check = True
            Else ' CHECK Program Files(x86) for 64 bit OS
                ' The x86 folder is probed only when the 64-bit probe fails.
                FullProgName = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86), _
                                                      "7-Zip\7zFM.exe")
                If System.IO.File.Exists(FullProgName) Then
                    Check = True
                End If
            End If
        Else
            FullProgName = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), _
                                                  "7-Zip\7zFM.exe")
            ' CHECK program files for 32 bit OS
            If System.IO.File.Exists(FullProgName) Then
                Check = True
            End If
        End If
        ' If program is installed then open it
        If Check = True Then
            ' Starts the 7-Zip file manager that was found.
            Process.Start(FullProgName)
        Else
            MsgBox("Program is either not installed or is installed in the wrong location." & vbCrLf & "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find 7-Zip")
        End If
    End Sub

    ''' <summary>
    ''' Toolwiz Time Freeze is looked up under a fixed folder name. An install in a folder with a
    ''' different name is reported as missing.
    ''' </summary>
    Private Sub BtToolwiz_Click(sender As Object, e As EventArgs) Handles BtToolwiz.Click
        Dim FullProgName As String
        Dim Check As Boolean = False
        If Environment.Is64BitOperatingSystem Then
            FullProgName = System.IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), _
                                                  "Toolwiz Time Freeze 2017\ToolwizTimeFreeze.exe")
            ' CHECK program files for 64 bit OS
            If System.IO.File.Exists(FullProgName) Then
                Check = True
            Else ' CHECK Program Files(x86) for 64 bit OS
                ' Fallback probe in the x86 folder with the same folder name.
                FullProgName = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86), _
                                                      "Toolwiz Time Freeze 2017\ToolwizTimeFreeze.exe")
                If System.IO.File.Exists(FullProgName) Then
                    Check = True
                End If
            End If
        Else
            FullProgName = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), _
                                                  "Toolwiz Time Freeze 2017\ToolwizTimeFreeze.exe")
            ' CHECK program files for 32 bit OS
            If System.IO.File.Exists(FullProgName) Then
                Check = True
            End If
        End If
        ' If program is installed then open it
        If Check = True Then
            ' Starts the executable that passed the existence check.
            Process.Start(FullProgName)
        Else
            MsgBox("Program is either not installed or is installed in the wrong location." & vbCrLf & "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find Toolwiz Time Freeze")
        End If
    End Sub

    ''' <summary>
    ''' Looks for dotnet.exe directly inside the AZFL+ folder, in the same way as the AutoRuns
    ''' handler.
    ''' </summary>
    Private Sub BtdotNET_Click(sender As Object, e As EventArgs) Handles BtdotNET.Click
        Dim FullProgName As String
        Dim Check As Boolean = False
        If Environment.Is64BitOperatingSystem Then
            FullProgName = System.IO.Path.Combine(If(Environment.GetEnvironmentVariable("ProgramW6432"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)), "AZFL+\dotnet.exe")
            ' CHECK program files for 64 bit OS
            If System.IO.File.Exists(FullProgName) Then
                Check = True
            Else ' CHECK Program Files(x86) for 64 bit OS
                ' Fallback probe in the x86 folder.
                FullProgName = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86), "AZFL+\dotnet.exe")
                If System.IO.File.Exists(FullProgName) Then
                    Check = True
                End If
            End If
        Else
            ' The only probe on a 32-bit OS.
            FullProgName = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), "AZFL+\dotnet.exe")
            ' CHECK program files for 32 bit OS
            If System.IO.File.Exists(FullProgName) Then
                Check = True
            End If
        End If
        ' If program is installed then open it
        If Check = True Then
            ' Started with no arguments, just like every other tool on this form.
            Process.Start(FullProgName)
        Else
            MsgBox("Program is either not installed or is installed in the wrong location." & vbCrLf & "View the 'Program List' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL+ cannot find DotNet")
        End If
    End Sub

    ''' <summary>
    ''' The only handler that does no file lookup; it opens the information window that goes with
    ''' the WhatInStartUp button.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        InfoWhatInStartup.Show()
    End Sub
End Class
