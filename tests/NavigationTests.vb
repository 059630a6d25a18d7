''' <summary>
''' The launcher's pages and info windows, opened and left through their own buttons and links.
''' </summary>
Public Class NavigationTests

    ''' <summary>
    ''' OnCreateMainForm and MainForm are not public on MyApplication, hence the NonPublic
    ''' reflection. Assert.Same checks identity, so a second MainConsole made at startup would fail
    ''' even though its type is right.
    ''' </summary>
    <Fact>
    Public Sub StartMakesTheMainConsoleTheMainForm()
        Run(Sub()
                ' Constructing MyApplication does not run the program; only the one startup hook
                ' below is invoked.
                Dim app As New Global.A_Z_Freeware_Launcher__Plus.My.MyApplication()
                Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
                app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
                Assert.Same(Page("MainConsole"), app.GetType().GetProperty("MainForm", flags).GetValue(app))
            End Sub)
    End Sub

    ''' <summary>
    ''' All ten console buttons are clicked in turn on one console, with no pages closed between
    ''' clicks. Each assertion needs only its own page visible, and the last check proves that no
    ''' handler closed the console.
    ''' </summary>
    <Fact>
    Public Sub MainConsoleButtonsOpenTheirPagesAndTheConsoleStays()
        Run(Sub()
                Dim console = Shown("MainConsole")
                For Each row In {("BtSecurity", "Security"), ("BtMaintenance", "Maintenace"), ("BtMoreUtilities", "MoreUtilities"),
                                 ("BtInfo", "Info"), ("BtDownloadSites", "DownloadSites"), ("BtDaily", "PerformDaily"),
                                 ("BtWeekly", "PerformWeekly"), ("BtMonthly", "PerformMonthly"), ("BtUpdates", "Updates"), ("BtAbout", "About")}
                    Click(console, row.Item1)
                    ' The page name is the failure message, so a failing row names itself.
                    Assert.True(IsOpen(row.Item2), row.Item2)
                Next
                Assert.True(IsOpen("MainConsole"))
            End Sub)
    End Sub

    ''' <summary>
    ''' Every button or link that leaves a page: the page closes, and the page named (none for a
    ''' "Main Console" button, which only closes) is shown.
    ''' </summary>
    <Fact>
    Public Sub LeavingAPageShowsTheNextAndClosesItself()
        ' Each row is page, control clicked and the page expected next. A Nothing third item
        ' demands that OpenForms be empty, so any form shown by such a button fails the row. For
        ' example, ("Backup", "BtBack", "Security") matches Backup's handler: Security.Show, then
        ' Me.Close.
        Dim rows = {
            ("Security", "BtMain", "MainConsole"), ("Security", "BTMalware", "MalwareScans"), ("Security", "BtBackup", "Backup"),
            ("Security", "BtRootkit", "Rootkit"), ("Security", "BtVirus", "VirusScan"), ("Security", "LinkLabel1", "ExtraSecurity"),
            ("MalwareScans", "BtBack", "Security"), ("MalwareScans", "BtMain", Nothing),
            ("Backup", "BtBack", "Security"), ("Backup", "BtMain", Nothing),
            ("Rootkit", "BtBack", "Security"), ("Rootkit", "BtMain", Nothing),
            ("VirusScan", "BtBack", "Security"), ("VirusScan", "LinkLabel1", "VirusScan2"), ("VirusScan", "BtMain", Nothing),
            ("VirusScan2", "BtBack", "VirusScan"), ("VirusScan2", "Button1", "Security"), ("VirusScan2", "BtMain", Nothing),
            ("ExtraSecurity", "BtBack", "Security"), ("ExtraSecurity", "LinkLabel4", "FirewallTest"), ("ExtraSecurity", "BtMain", Nothing),
            ("FirewallTest", "BtBack", "ExtraSecurity"), ("FirewallTest", "BtMain", Nothing),
            ("Maintenace", "BtCleanup", "SystemCleanup"), ("Maintenace", "BtDefrag", "Defrag"), ("Maintenace", "BtUninstall", "Uninstall"),
            ("Maintenace", "BtMain", Nothing),
            ("SystemCleanup", "BtBack", "Maintenace"), ("SystemCleanup", "BtMain", Nothing),
            ("Defrag", "BtBack", "Maintenace"), ("Defrag", "BtRegistryDefrag", "RegistryDefrag"), ("Defrag", "BtMain", Nothing),
            ("RegistryDefrag", "BtBack", "Defrag"), ("RegistryDefrag", "BtMain", Nothing),
            ("Uninstall", "BtBack", "Maintenace"), ("Uninstall", "BtMain", Nothing),
            ("MoreUtilities", "BtMain", Nothing),
            ("Info", "BtForums", "Forums"), ("Info", "BtArticles", "Articles"), ("Info", "BtDefinitions", "Definitions"), ("Info", "BtMain", Nothing),
            ("Forums", "BtBack", "Info"), ("Articles", "BtBack", "Info"), ("Articles", "BtMain", Nothing),
            ("Definitions", "BtBack", "Info"), ("Definitions", "BtMain", Nothing),
            ("DownloadSites", "BtBack", Nothing),
            ("PerformDaily", "Button1", Nothing), ("PerformWeekly", "BtMain", Nothing), ("PerformMonthly", "BtMain", Nothing),
            ("Updates", "Button1", Nothing),
            ("About", "BtWhoWeAre", "WhoWeAre"), ("About", "BtMain", Nothing),
            ("WhoWeAre", "BtBack", "About"), ("WhoWeAre", "BtReadMe", "ReadMe"),
            ("ReadMe", "BtBack", "WhoWeAre"), ("ReadMe", "BtMain", Nothing)}
        Run(Sub()
                For Each row In rows
                    Dim where = row.Item1 & "." & row.Item2
                    ' The previous row's CloseAll disposed every form, so My.Forms hands out a
                    ' fresh instance here and no state carries from one row to the next.
                    Dim form = Shown(row.Item1)
                    Click(form, row.Item2)
                    ' Close on a shown modeless form disposes it, so a page that only hid itself
                    ' fails here.
                    Assert.True(form.IsDisposed, where & " left its page open")
                    ' The names of the forms still in OpenForms serve both for the empty check and
                    ' for the failure message.
                    Dim open = Application.OpenForms.Cast(Of Form)().Select(Function(f) f.Name).ToList()
                    ' For a named page only its visibility is checked, so other forms may stay
                    ' open. For example, ("ReadMe", "BtBack", "WhoWeAre") passes once a visible
                    ' WhoWeAre is in the list.
                    Assert.True(If(row.Item3 Is Nothing, open.Count = 0, IsOpen(row.Item3)), where & " shows " & String.Join(", ", open))
                    ' Forms shown by this row are cleared so they cannot satisfy a later row's
                    ' IsOpen.
                    CloseAll()
                Next
            End Sub)
    End Sub

    ''' <summary>
    ''' Every Info link or button: its window opens with its text over the page, which stays, and
    ''' its Close button closes it alone.
    ''' </summary>
    <Fact>
    Public Sub InfoWindowsOpenOverTheirPageAndClose()
        ' Rows are page, link or button, the info window expected, and that window's own close
        ' control, which is BtBack for some windows and Button1 for the rest. For example,
        ' InfouBlockOrigin closes through Button1, whose handler only calls Me.Close.
        Dim rows = {
            ("ExtraSecurity", "BtMBAE", "InfoMBAE", "BtBack"), ("ExtraSecurity", "BtWinPatrol", "InfoWinPatrol", "BtBack"),
            ("ExtraSecurity", "BtuBlockOrigin", "InfouBlockOrigin", "Button1"), ("ExtraSecurity", "LinkLabel3", "uBlockOriginDownload", "BtBack"),
            ("SystemCleanup", "LinkLabel1", "InfoCleaningRegistry", "Button1"), ("SystemCleanup", "LinkLabel2", "InfoWiseDiskCleaner", "Button1"),
            ("MoreUtilities", "LinkLabel1", "InfoWhatInStartup", "Button1"),
            ("VirusScan", "LLinfoNorton", "InfoNortonPE", "Button1"), ("VirusScan", "LLinfoSophos", "InfoSophosVRT", "Button1"),
            ("PerformDaily", "LinkLabel1", "InfoZAM", "Button1"), ("PerformDaily", "LinkLabel2", "InfoSystemCleanup", "Button1"),
            ("PerformWeekly", "LinkLabel1", "InfoMalwareScan", "Button1"), ("PerformWeekly", "LinkLabel2", "InfoRootkit", "Button1"),
            ("PerformMonthly", "LinkLabel1", "InfoDefrag", "Button1"), ("PerformMonthly", "LinkLabel2", "InfoUpdateSoftware", "Button1"),
            ("PerformMonthly", "LinkLabel3", "InfoSpywareBlaster", "Button1"),
            ("InfoDefrag", "LinkLabel2", "DefinitionOfDefrag", "Button1"), ("InfoDefrag", "LinkLabel3", "DefragAndSSDs", "Button1"),
            ("WhoWeAre", "BtAcknow", "Acknowledgement", "Button1")}
        Run(Sub()
                For Each row In rows
                    Dim where = row.Item1 & "." & row.Item2
                    Dim form = Shown(row.Item1)
                    Click(form, row.Item2)
                    Assert.True(IsOpen(row.Item3), where & " did not open " & row.Item3)
                    Dim info = Page(row.Item3)
                    ' Find is called with False, so Label1 must sit directly on the window; Single
                    ' fails on none or several, and its text must be non-empty.
                    Assert.NotEmpty(info.Controls.Find("Label1", False).Single().Text)
                    Click(info, row.Item4)
                    ' These checks run after the info window's own close, so they prove that
                    ' closing it disposes that window alone and leaves the page it came from
                    ' visible.
                    Assert.True(info.IsDisposed, row.Item3 & " stays open")
                    Assert.True(IsOpen(row.Item1), where & " closed its page")
                    CloseAll()
                Next
            End Sub)
    End Sub
End Class
