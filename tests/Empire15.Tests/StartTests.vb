''' <summary>
''' Checks what the program shows at start, that saved settings outlive a run, and that File &gt;
''' Exit closes every window. The settings test runs the program's settings code twice in separate
''' AppDomains with the same name. Data written by one run reaches the next only through the saved
''' file, and the test reads it back with GetData.
''' </summary>
Public Class StartTests
    Inherits UI

    <Fact>
    Public Sub LoadOpensTheHomePageAndShowsTodayAndTheDefaultEnginesPlaceholder()
        Dim browser = Open()
        Assert.True(browser.Visible)
        ' The calendar menu item must read today's date in long form.
        Assert.Equal(Date.Now.ToLongDateString, browser.EmpireCalendarToolStripMenuItem.Text)
        Assert.Equal("Search the Web with Bing", browser.ComboBox1.Text)
        Assert.EndsWith(" - Empire Open Source Web Browser 1.5", browser.Text)
    End Sub

    ' Each run of the program is an AppDomain of its own here, which reads the settings anew from
    ' the file that its name picks; a new name starts with none.
    <Fact>
    Public Sub SavedSettingsAreKeptForTheNextRun()
        Dim name = "Empire15 " & Guid.NewGuid().ToString()
        Run(name, AddressOf VisitAndSave)
        Dim following = Run(name, AddressOf ReadSettings)
        ' The first two entries are the default Search and DefaultURL, proving the defaults
        ' survive a save. History holds only the one address, since a new name starts with no
        ' file.
        Assert.Equal({"http://www.bing.com/search?q=", "http://home.example", "http://localhost/kept"}, following.GetData("settings"))
        ' Removes every folder under local application data whose name begins with the run name,
        ' along with the settings stored there.
        For Each folder In IO.Directory.GetDirectories(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), name & "*", IO.SearchOption.AllDirectories)
            IO.Directory.Delete(folder, True)
        Next
    End Sub

    Private Shared Function Run(name As String, work As CrossAppDomainDelegate) As AppDomain
        ' The new domain copies this one's setup, so it loads the same assemblies and
        ' configuration. Its friendly name is the given name.
        Dim domain = AppDomain.CreateDomain(name, Nothing, AppDomain.CurrentDomain.SetupInformation)
        domain.DoCallBack(work)
        ' The domain is returned still loaded so that the caller can read what the work stored in
        ' it.
        Return domain
    End Function

    Private Shared Sub VisitAndSave()
        Empire15.My.Settings.History.Add("http://localhost/kept")
        ' Save writes this domain's settings to the file that the next domain with the same name
        ' reads.
        Empire15.My.Settings.Save()
    End Sub

    Private Shared Sub ReadSettings()
        Dim settings = Empire15.My.Settings
        ' The strings are copied across the domain boundary as one array, in the order Search,
        ' DefaultURL, then History.
        AppDomain.CurrentDomain.SetData("settings", {settings.Search, settings.DefaultURL}.Concat(settings.History.Cast(Of String)).ToArray())
    End Sub

    <Fact>
    Public Sub FileExitClosesTheProgramsWindows()
        Dim browser = Open()
        browser.NinjaNotesToolStripMenuItem.PerformClick()
        browser.ExitToolStripMenuItem.PerformClick()
        Assert.True(browser.IsDisposed)
        ' Exit must close the Ninja Notes window as well, leaving no form open.
        Assert.Equal(0, Application.OpenForms.Count)
    End Sub
End Class
