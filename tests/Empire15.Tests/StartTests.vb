Public Class StartTests
    Inherits UI

    <Fact>
    Public Sub LoadOpensTheHomePageAndShowsTodayAndTheDefaultEnginesPlaceholder()
        Dim browser = Open()
        Assert.True(browser.Visible)
        Assert.Equal(Date.Now.ToLongDateString, browser.HelloToolStripMenuItem.Text)
        Assert.Equal("Search the Web with Bing", browser.ComboBox1.Text)
        Assert.EndsWith(" - Empire Open Source Web Browser 1.5", browser.Text)
    End Sub

    <Fact>
    Public Sub FileExitClosesTheProgramsWindows()
        Dim browser = Open()
        browser.NinjaNotesToolStripMenuItem.PerformClick()
        browser.ExitToolStripMenuItem.PerformClick()
        Assert.True(browser.IsDisposed)
        Assert.Equal(0, Application.OpenForms.Count)
    End Sub
End Class
