''' <summary>
''' Drives the browser's menu items, buttons and shortcuts through the UI base class, then checks
''' the windows, message boxes and settings that result. Each test starts a browser with Open and
''' clicks controls with PerformClick. It finds the window that opened by searching
''' Application.OpenForms, either for a visible form with a given caption or for a single form of a
''' given type. Message boxes are answered through Answering, with Press choices listed in the order
''' the boxes appear. Results that arrive later, such as navigation or timer ticks, are awaited with
''' WaitFor instead of being asserted at once.
''' </summary>
Public Class WindowTests
    Inherits UI

    <Fact>
    Public Sub EachMenuItemOpensItsWindow()
        Dim browser = Open()
        Dim items = {(browser.AboutEmpire10ToolStripMenuItem, "About Empire 1.5"),
                     (browser.NinjaNotesToolStripMenuItem, "NinjaNotes"),
                     (browser.UselessTimerToolStripMenuItem, "Useless Timer"),
                     (browser.InternetOptionsToolStripMenuItem, "Internet Options"),
                     (browser.EmpireUpdateToolStripMenuItem, "Empire Update"),
                     (browser.EmpireCalendarToolStripMenuItem, "Empire Calendar")}
        For Each item In items
            item.Item1.PerformClick()
            ' The match uses Visible and Text rather than form type, so a form that opened but
            ' stayed hidden would fail here.
            Assert.Contains(Application.OpenForms.Cast(Of Form), Function(window) window.Visible AndAlso window.Text = item.Item2)
        Next
        ' The hidden items open by their shortcuts.
        Shortcut(browser, Keys.F10)
        Assert.Contains(Application.OpenForms.Cast(Of Form), Function(window) window.Visible AndAlso window.Text = "Bad Ideas")
        Shortcut(browser, Keys.F8)
        Assert.Contains(Application.OpenForms.Cast(Of Form), Function(window) window.Visible AndAlso window.Text = "Easter Egg Game - Ad Hunter")

        ' Single throws if more than one About box is open, so each menu item must be clicked only
        ' once in the loop above.
        Dim about = Application.OpenForms.OfType(Of Empire15.AboutBox1).Single()
        Assert.Equal({"Empire Web Browser", "Version 1.5.0.0", "(c) 2012 Alex Sample"}, {about.LabelProductName.Text, about.LabelVersion.Text, about.LabelCopyright.Text})
        about.OKButton.PerformClick()
        ' OK has to dispose the box; only hiding it would fail this check.
        Assert.True(about.IsDisposed)

        Dim timer = Application.OpenForms.OfType(Of Empire15.Form6).Single()
        ' The timer window opened in the loop, so reaching "1 seconds" shows that its counter
        ' starts ticking after it opens.
        WaitFor(Function() timer.Label1.Text = "1 seconds")
    End Sub

    <Fact>
    Public Sub SourceCodeShowsThePagesHtml()
        Dim browser = Open()
        Visit(browser, "http://localhost/source")
        browser.SourceCodeToolStripMenuItem.PerformClick()
        Dim source = Application.OpenForms.OfType(Of Empire15.Form9).Single()
        ' The expected value is the whole page served for /source, so the window must show the
        ' HTML text unchanged.
        Assert.Equal("<html><head><title>/source</title></head><body>/source</body></html>", source.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub InternetOptionsSetsTheHomePageAndTheEngineOfTheNextSearch()
        Dim browser = Open()
        browser.InternetOptionsToolStripMenuItem.PerformClick()
        Dim options = Application.OpenForms.OfType(Of Empire15.Form10).Single()
        Assert.Equal("http://home.example", options.TextBox1.Text)
        Assert.Equal("Bing", options.ComboBox1.Text)
        options.TextBox1.Text = "http://localhost/mine"
        options.ComboBox1.SelectedItem = "Google"
        options.Button1.PerformClick()
        Assert.True(options.IsDisposed)
        Assert.Equal("http://localhost/mine", Empire15.My.Settings.DefaultURL)
        Assert.Equal("http://www.google.com/search?as_q=", Empire15.My.Settings.Search)

        browser.ComboBox1.Text = "owls"
        browser.Button7.PerformClick()
        WaitFor(Function() browser.TextBox1.Text = "http://www.google.com/search?as_q=owls")
    End Sub

    <Fact>
    Public Sub CreditsAndTrainsShowTheirBoxes()
        Dim browser = Open()
        ' Each call compares the strings Answering returns, one for each box it answered, in
        ' order.
        Assert.Equal({"Credits - Empire Web Browser 1.5"}, Answering(AddressOf browser.CreditsToolStripMenuItem.PerformClick, Press("OK")))
        Assert.Equal({"I like trains!"}, Answering(AddressOf browser.ButtonThatDoesNothingToolStripMenuItem.PerformClick, Press("No")))
    End Sub

    <Fact>
    Public Sub TheSearchBarsXHidesItOnYesAndKeepsItOnNo()
        Dim browser = Open()
        Answering(AddressOf browser.Button6.PerformClick, Press("No"))
        Assert.True(browser.Panel2.Visible)
        Answering(AddressOf browser.Button6.PerformClick, Press("Yes"))
        Assert.False(browser.Panel2.Visible)
    End Sub

    <Fact>
    Public Sub FaqOpensOnlyOnYesToItsSecondQuestion()
        Dim browser = Open()
        ' The first box takes OK and the second takes No, so the FAQ page must not open.
        Assert.Equal({"View Documentation", "Empire Alert"}, Answering(AddressOf browser.DocumentationToolStripMenuItem.PerformClick, Press("OK"), Press("No")))
        ' The pause gives a wrongly started navigation time to show before the check that the
        ' address is still the home page.
        Pump(300)
        Assert.Equal("http://home.example/", browser.TextBox1.Text)
        Answering(AddressOf browser.DocumentationToolStripMenuItem.PerformClick, Press("OK"), Press("Yes"))
        WaitFor(Function() browser.TextBox1.Text = "http://home.example/FAQ")
    End Sub

    <Fact>
    Public Sub PanicButtonOnCancelKeepsTheWindow()
        Dim browser = Open()
        ' Cancel on the warning box must leave the browser window visible.
        Assert.Equal({"Whoa!"}, Answering(AddressOf browser.HideEverythingToolStripMenuItem.PerformClick, Press("Cancel")))
        Assert.True(browser.Visible)
    End Sub
End Class
