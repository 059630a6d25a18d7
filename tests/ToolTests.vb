''' <summary>
''' The tool buttons' lookup, with the stand-in tool of stubs/ laid in a fresh folder made the
''' current folder: on Mono the Program Files folder is "", so the launcher looks there, and in
''' " (x86)" inside it.
''' </summary>
Public Class ToolTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets its own random folder under the
    ''' temp folder.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' Field initializers run before the body of New, so this keeps the current folder as it was
    ''' before the constructor changes it.
    ''' </summary>
    Private ReadOnly before As String = Environment.CurrentDirectory

    Public Sub New()
        ' The folder is created first because setting CurrentDirectory to a folder that does not
        ' exist throws.
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The old current folder comes back before the folder is deleted. ProgramW6432 is cleared
        ' because the theory sets it for the whole process, and later launcher lookups would
        ' otherwise still use it.
        Environment.CurrentDirectory = before
        Environment.SetEnvironmentVariable("ProgramW6432", Nothing)
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>Lays the stand-in at a path written as the launcher writes it, with stubs/lay-tool.</summary>
    Private Sub Lay(toolPath As String, Optional under As String = Nothing)
        ' Walks up from the test binary's folder until one holds stubs/lay-tool. If no folder up
        ' to the root does, Parent becomes Nothing and the next FullName throws.
        Dim stubs = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until File.Exists(Path.Combine(stubs.FullName, "stubs", "lay-tool"))
            stubs = stubs.Parent
        Loop
        ' Runs the script through sh with UseShellExecute off, passing the script, the base folder
        ' (under, else this test's folder) and the tool path with each backslash doubled. For
        ' example, CCleaner\CCleaner.exe is passed as CCleaner\\CCleaner.exe.
        Dim lay = Process.Start(New ProcessStartInfo("sh") With {
            .UseShellExecute = False,
            .Arguments = String.Format("""{0}"" ""{1}"" ""{2}""", Path.Combine(stubs.FullName, "stubs", "lay-tool"), If(under, folder), toolPath.Replace("\", "\\"))})
        lay.WaitForExit()
        ' A nonzero exit stops the test here instead of at a later assertion about a start that
        ' never happened.
        Assert.Equal(0, lay.ExitCode)
    End Sub

    ''' <summary>The path that the stand-in laid at toolPath is started as.</summary>
    Private Function Runs(toolPath As String, Optional under As String = Nothing) As String
        ' The expected path is the base folder joined with the tool path, each backslash turned
        ' into /. For example, " (x86)\CCleaner\CCleaner.exe" gives folder/
        ' (x86)/CCleaner/CCleaner.exe, which matches the launcher joining an empty ProgramFiles, "
        ' (x86)" and the tool path.
        Return Path.Combine(If(under, folder), toolPath.Replace("\", "/"))
    End Function

    ''' <summary>The paths the stand-in was started as, waiting until there are as many as expected.</summary>
    Private Function Started(count As Integer) As String()
        Dim log = Path.Combine(folder, "started.log")
        ' Starts happen in other processes, so the log is polled every 50 ms for up to 10 seconds.
        ' On timeout, whatever lines exist are returned, and the caller's assertion reports the
        ' shortfall; a log that is missing counts as empty.
        Dim until = DateTime.Now.AddSeconds(10)
        Do
            Dim lines = If(File.Exists(log), File.ReadAllLines(log), {})
            If lines.Length >= count OrElse DateTime.Now > until Then Return lines
            Threading.Thread.Sleep(50)
        Loop
    End Function

    ''' <summary>
    ''' Every tool button, with its tool in Program Files; with inNativeFolder, as a 32-bit process on
    ''' 64-bit Windows sees it: ProgramW6432 names the 64-bit folder, which holds the tool, and
    ''' ProgramFiles (here the current folder) names the x86 one.
    ''' </summary>
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub EveryToolButtonStartsItsTool(inNativeFolder As Boolean)
        ' In the native case the tools sit in a Program Files subfolder that only ProgramW6432
        ' names. For example, BtMacrium then looks for folder/Program
        ' Files/Macrium/Reflect/Reflect.exe.
        Dim programFiles = If(inNativeFolder, Path.Combine(folder, "Program Files"), folder)
        ' Both statements after Then belong to the single-line If, so ProgramW6432 is set only in
        ' the native case.
        If inNativeFolder Then Directory.CreateDirectory(programFiles) : Environment.SetEnvironmentVariable("ProgramW6432", programFiles)
        ' Rows are page, button and the tool path the button must start. Some tools serve several
        ' pages, for example CCleaner\CCleaner.exe for SystemCleanup.BtCCleaner and
        ' PerformDaily.BtCleanup.
        Dim rows = {
            ("Security", "BtSpywareBlaster", "SpywareBlaster\spywareblaster.exe"), ("Security", "BtUpdateSoftware", "Secunia\PSI\psi.exe"),
            ("MalwareScans", "BtMalwarebytes", "Malwarebytes\Anti-Malware\mbam.exe"),
            ("MalwareScans", "BtSuper", "SUPERAntiSpyware\SUPERAntiSpyware.exe"),
            ("MalwareScans", "BtZemana", "AZFL+\Zemana.AntiMalware.Portable.exe"),
            ("Backup", "BtMacrium", "Macrium\Reflect\Reflect.exe"),
            ("Rootkit", "BtMBAR", "AZFL+\mbar.exe"), ("Rootkit", "BtTDSSKiller", "AZFL+\TDSSKiller.exe"),
            ("VirusScan", "BtSophos", "Sophos\Sophos Virus Removal Tool\SVRTgui.exe"), ("VirusScan", "BtNorton", "AZFL+\NPE.exe"),
            ("SystemCleanup", "BtCCleaner", "CCleaner\CCleaner.exe"), ("SystemCleanup", "BtDecrapifier", "AZFL+\pc-decrapifier.exe"),
            ("SystemCleanup", "BtWise", "Wise\Wise Disk Cleaner\WiseDiskCleaner.exe"),
            ("Defrag", "BtDriveDefrag", "Defraggler\Defraggler64.exe"),
            ("RegistryDefrag", "BtWindMend", "WinMend\Registry Defrag\RegistryDefrag.exe"),
            ("RegistryDefrag", "BtTweaking", "Tweaking.com\Registry Compressor\RegistryCompressor.exe"),
            ("Uninstall", "BtRevo", "VS Revo Group\Revo Uninstaller\Revounin.exe"), ("Uninstall", "Button1", "AZFL+\geek.exe"),
            ("MoreUtilities", "BtSpeccy", "Speccy\Speccy64.exe"), ("MoreUtilities", "BtProcessExplorer", "AZFL+\ProcessExplorer\procexp64.exe"),
            ("MoreUtilities", "BtAutoRuns", "AZFL+\autoruns.exe"), ("MoreUtilities", "BtWhatInStartup", "AZFL+\WhatInStartUp.exe"),
            ("MoreUtilities", "BtAbiWord", "AbiWord\bin\AbiWord.exe"), ("MoreUtilities", "BtJarte", "Jarte\Jarte.exe"),
            ("MoreUtilities", "BtGnumeric", "Gnumeric\1.12.17\bin\Spreadsheet.exe"), ("MoreUtilities", "BtLockbox", "My Lockbox\mylbx.exe"),
            ("MoreUtilities", "BtWinMend", "WinMend\Folder Hidden\FolderHidden.exe"), ("MoreUtilities", "Bt7Zip", "7-Zip\7zFM.exe"),
            ("MoreUtilities", "BtToolwiz", "Toolwiz Time Freeze 2017\ToolwizTimeFreeze.exe"), ("MoreUtilities", "BtdotNET", "AZFL+\dotnet.exe"),
            ("PerformDaily", "BtCleanup", "CCleaner\CCleaner.exe"), ("PerformDaily", "BtMalware", "AZFL+\Zemana.AntiMalware.Portable.exe"),
            ("PerformWeekly", "BtMalwarebytes", "Malwarebytes\Anti-Malware\mbam.exe"),
            ("PerformWeekly", "BtSuper", "SUPERAntiSpyware\SUPERAntiSpyware.exe"), ("PerformWeekly", "BtRootkit", "AZFL+\mbar\mbar.exe"),
            ("PerformMonthly", "BtDefrag", "Defraggler\Defraggler64.exe"), ("PerformMonthly", "BtUpdate", "Secunia\PSI\psi.exe"),
            ("PerformMonthly", "SpywareBlaster", "SpywareBlaster\spywareblaster.exe")}
        ' Every tool is laid before any click, so each lookup finds its file.
        For Each row In rows
            Lay(row.Item3, programFiles)
        Next
        Run(Sub()
                For i = 0 To rows.Length - 1
                    Dim row = rows(i)
                    ' A click must raise no message box. Row i waits for i + 1 log lines, and
                    ' ElementAtOrDefault turns a missing start into a mismatch against Nothing
                    ' instead of an index error.
                    Assert.Empty(Click(Shown(row.Item1), row.Item2))
                    Assert.Equal(Runs(row.Item3, programFiles), Started(i + 1).ElementAtOrDefault(i))
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub ProgramFilesCopyWinsOverTheX86One()
        ' With both copies laid, the expected single start is the one outside " (x86)", which
        ' follows from the launcher checking Drive64 before Drive32.
        Lay("CCleaner\CCleaner.exe")
        Lay(" (x86)\CCleaner\CCleaner.exe")
        Run(Sub() Click(Shown("SystemCleanup"), "BtCCleaner"))
        Assert.Equal({Runs("CCleaner\CCleaner.exe")}, Started(1))
    End Sub

    <Fact>
    Public Sub ToolOnlyUnderX86IsStartedFromThere()
        ' Only the x86 copy exists, so the first File.Exists fails and the " (x86)" path is the
        ' one started.
        Lay(" (x86)\CCleaner\CCleaner.exe")
        Run(Sub() Click(Shown("SystemCleanup"), "BtCCleaner"))
        Assert.Equal({Runs(" (x86)\CCleaner\CCleaner.exe")}, Started(1))
    End Sub

    <Fact>
    Public Sub MissingToolSaysNotFound()
        Run(Sub()
                Dim boxes = Click(Shown("SystemCleanup"), "BtCCleaner")
                ' A MsgBox without a title gets a default one, so only the end of the "title:
                ' text" string is checked.
                Assert.EndsWith(": CCleaner not found", boxes.Single())
            End Sub)
    End Sub

    <Fact>
    Public Sub ToolThatCannotStartSaysItCannotBeFound()
        Lay("CCleaner\CCleaner.exe")
        ' The file still exists, so File.Exists passes, but with execute permission removed
        ' Process.Start throws and the Catch branch shows its message.
        Process.Start("chmod", "a-x """ & Path.Combine(folder, "CCleaner", "CCleaner.exe") & """").WaitForExit()
        Run(Sub()
                Dim boxes = Click(Shown("SystemCleanup"), "BtCCleaner")
                ' The expected string is the title, then ": ", then the Catch message. vbNewLine
                ' here and vbCrLf in the Speccy test are the same CR LF.
                Assert.Equal("AZFL+ cannot find CCleaner: Program is either not installed or is installed in the wrong location." & vbNewLine &
                             "View the 'Program List' page for program information and download.", boxes.Single())
            End Sub)
    End Sub

    ''' <summary>More Utilities looks for Speccy64.exe first, then for Speccy.exe in the x86 folder.</summary>
    <Fact>
    Public Sub MoreUtilitiesStartsSpeccy64FirstThenSpeccy()
        ' At first only Speccy.exe exists, so the first click starts it.
        Lay("Speccy\Speccy.exe")
        Run(Sub() Click(Shown("MoreUtilities"), "BtSpeccy"))
        Assert.Equal({Runs("Speccy\Speccy.exe")}, Started(1))
        ' Once Speccy64.exe is laid, the second click starts that one instead, so the log holds
        ' both paths in click order.
        Lay("Speccy\Speccy64.exe")
        Run(Sub() Click(Shown("MoreUtilities"), "BtSpeccy"))
        Assert.Equal({Runs("Speccy\Speccy.exe"), Runs("Speccy\Speccy64.exe")}, Started(2))
    End Sub

    <Fact>
    Public Sub MoreUtilitiesSaysWhenItFindsNoTool()
        Run(Sub()
                Dim boxes = Click(Shown("MoreUtilities"), "BtSpeccy")
                ' With neither Speccy file present, the Catch message is expected, not the
                ' separate not-found box that the CCleaner button shows.
                Assert.Equal("AZFL+ cannot find Speccy: Program is either not installed or is installed in the wrong location." & vbCrLf &
                             "View the 'Program List' page for program information and download.", boxes.Single())
            End Sub)
    End Sub
End Class
