Imports System.IO

''' <summary>
''' Each test starts from Form1 with its home page loaded and waits on the address box or the
''' document text, because loads only finish while the message queue is pumped.
''' </summary>
Public Class BrowsingTests
    Inherits UI

    <Fact>
    Public Sub ATypedAddressLoadsWithGoAndWithEnter()
        Dim browser = Open()
        ' Resetting the bar first means the checks below prove that this load filled it.
        browser.ProgressBar1.Value = 0
        browser.TextBox1.Text = "localhost/typed"
        browser.Button1.PerformClick()
        WaitFor(Function() browser.TextBox1.Text = "http://localhost/typed")
        ' The local server titles each page with its path, so the title shows which page arrived.
        Assert.Contains("<title>/typed</title>", browser.WebBrowser1.DocumentText)
        Assert.Contains("http://localhost/typed", Empire15.My.Settings.History.Cast(Of String))
        Assert.Equal(browser.ProgressBar1.Maximum, browser.ProgressBar1.Value)
        ' Both checks together require the bar's maximum to be 100 and the bar to be full.
        Assert.Equal(100, browser.ProgressBar1.Value)

        browser.TextBox1.Text = "http://localhost/entered"
        ' Enter in the address box must load the address just as Go does.
        Raise(browser.TextBox1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        WaitFor(Function() browser.WebBrowser1.DocumentText.Contains("<title>/entered</title>"))
        Assert.Equal("http://localhost/entered", browser.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub TheSiteIconComesFromTheHostsServerAndIsClearedForAnIPAddress()
        Dim browser = Open()
        ' Right after the home page loads, no site icon is shown.
        Assert.Null(browser.PictureBox1.BackgroundImage)
        Visit(browser, "http://localhost/icon")
        Assert.NotNull(browser.PictureBox1.BackgroundImage)

        browser.WebBrowser1.Navigate("http://127.0.0.1/ip")
        WaitFor(Function() browser.TextBox1.Text = "http://127.0.0.1/ip")
        Assert.Null(browser.PictureBox1.BackgroundImage)
    End Sub

    <Fact>
    Public Sub SixPagesOfOneSiteLoadInARow()
        Dim browser = Open()
        ' Each of the six loads from the same host must still end with an icon shown.
        For page = 1 To 6
            Visit(browser, "http://localhost/page" & page)
            Assert.NotNull(browser.PictureBox1.BackgroundImage)
        Next
    End Sub

    <Fact>
    Public Sub TheWordBlankEndsOnAnEmptyPage()
        Dim browser = Open()
        Visit(browser, "http://localhost/before")
        browser.TextBox1.Text = "blank"
        browser.Button1.PerformClick()
        WaitFor(Function() browser.TextBox1.Text = "about:blank")
        ' Checking again after 300 ms proves the blank page stays, not just that the address
        ' passed through about:blank.
        Pump(300)
        Assert.Equal("about:blank", browser.TextBox1.Text)
        Assert.Equal("", browser.WebBrowser1.DocumentText)
    End Sub

    <Fact>
    Public Sub BackForwardRefreshAndStop()
        Dim browser = Open()
        ' The page is a temporary file so that its text can be changed between loads, which the
        ' server's generated pages don't allow.
        Dim page = Path.Combine(Path.GetTempPath(), "empire15-refresh.html")
        File.WriteAllText(page, "<p>first</p>")
        ' AbsoluteUri gives the file: form that Visit compares with the browser's Url.
        Dim address = New Uri(page).AbsoluteUri
        Visit(browser, "http://localhost/a")
        Visit(browser, address)

        browser.B.PerformClick()
        WaitFor(Function() browser.TextBox1.Text = "http://localhost/a")
        browser.F.PerformClick()
        WaitFor(Function() browser.TextBox1.Text = address)

        File.WriteAllText(page, "<p>second</p>")
        ' Button2 must fetch the current page again and show the text now on disk.
        browser.Button2.PerformClick()
        WaitFor(Function() browser.WebBrowser1.DocumentText = "<p>second</p>")

        Dim visits = Empire15.My.Settings.History.Count
        browser.TextBox1.Text = "http://localhost/stopped"
        browser.Button1.PerformClick()
        ' Button3 is pressed before the message queue runs, so the load is stopped before it
        ' commits. After 500 ms the stopped load has added nothing to History and has left the old
        ' document in place.
        browser.Button3.PerformClick()
        Pump(500)
        Assert.Equal(visits, Empire15.My.Settings.History.Count)
        Assert.Equal("<p>second</p>", browser.WebBrowser1.DocumentText)
    End Sub

    <Fact>
    Public Sub HomeGoesToTheHomePageAndButton10ToTheDefaultUrl()
        Dim browser = Open()
        Visit(browser, "http://localhost/elsewhere")
        ' Button4 leads to the same home page that Open waits for.
        browser.Button4.PerformClick()
        WaitFor(Function() browser.TextBox1.Text = "http://home.example/")

        Empire15.My.Settings.DefaultURL = "http://localhost/default"
        browser.Button10.PerformClick()
        ' Right after the click, the address box reads about:Home. Only later does the load of
        ' DefaultURL replace it.
        Assert.Equal("about:Home", browser.TextBox1.Text)
        WaitFor(Function() browser.TextBox1.Text = "http://localhost/default")
    End Sub

    <Fact>
    Public Sub SearchGoesToTheEngineWithTheQueryAndThePlaceholderComesBack()
        Dim browser = Open()
        ' Clicking the search box clears its placeholder.
        Raise(browser.ComboBox1, "OnClick", EventArgs.Empty)
        Assert.Equal("", browser.ComboBox1.Text)

        browser.ComboBox1.Text = "cats"
        browser.Button7.PerformClick()
        ' Button7 searches with the default Bing prefix followed by the query.
        WaitFor(Function() browser.TextBox1.Text = "http://www.bing.com/search?q=cats")

        browser.ComboBox1.Text = "dogs"
        Raise(browser.ComboBox1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        WaitFor(Function() browser.TextBox1.Text = "http://www.bing.com/search?q=dogs")
        ' Enter in the search box searches as well and leaves the query in the box.
        Assert.Equal("dogs", browser.ComboBox1.Text)

        browser.ComboBox1.Text = ""
        Visit(browser, "http://localhost/any")
        ' An empty search box gets its placeholder back once a page loads.
        WaitFor(Function() browser.ComboBox1.Text = "Search the Web with Bing")
    End Sub

    <Fact>
    Public Sub TypingAboutEmpireOpensTheHomePageAndTheFilteredWordGoesHome()
        Dim browser = Open()
        Visit(browser, "http://localhost/start")
        browser.TextBox1.Text = "about:empire"
        ' Typing about:empire is enough, with no Go press, to load the home page.
        WaitFor(Function() browser.TextBox1.Text = "http://home.example/")

        Empire15.My.Settings.DefaultURL = "http://localhost/safe"
        browser.TextBox1.Text = "free porn"
        ' Typing the filtered phrase loads DefaultURL.
        WaitFor(Function() browser.TextBox1.Text = "http://localhost/safe")
    End Sub

    <Fact>
    Public Sub SmartDefenderWarnsOfAPageWhoseAddressHoldsTheWordThenGoesToBing()
        Dim browser = Open()
        ' Navigating straight to an address that holds the word must raise one modal box with this
        ' title. Answering No leads to Bing's front page.
        Dim boxes = Answering(Sub()
                                  browser.WebBrowser1.Navigate("http://localhost/porn")
                                  WaitFor(Function() browser.TextBox1.Text = "http://www.bing.com/")
                              End Sub, Press("No"))
        Assert.Equal({"Empire SmartDefender Experimental"}, boxes)
    End Sub

    <Fact>
    Public Sub AMenuShortcutGoesToItsSite()
        Dim browser = Open()
        browser.RedditToolStripMenuItem.PerformClick()
        WaitFor(Function() browser.TextBox1.Text = "http://www.reddit.com/")
    End Sub

    <Fact>
    Public Sub FileOpenShowsALocalFileAndACancelledDialogLeavesThePage()
        Dim browser = Open()
        Dim page = Path.Combine(Path.GetTempPath(), "empire15-open.html")
        File.WriteAllText(page, "<html><body>opened</body></html>")
        Answering(AddressOf browser.OpenToolStripMenuItem.PerformClick,
                  Sub(dialog)
                      ' The path goes into the first control of exactly type ComboBox, not a
                      ' subclass, whose text is empty. Open is then pressed.
                      dialog.Controls.OfType(Of ComboBox).First(Function(box) box.GetType() Is GetType(ComboBox) AndAlso box.Text = "").Text = page
                      Press("Open")(dialog)
                  End Sub)
        WaitFor(Function() browser.WebBrowser1.DocumentText = "<html><body>opened</body></html>")

        ' A cancelled dialog must leave the document as it was.
        Answering(AddressOf browser.OpenToolStripMenuItem.PerformClick, Press("Cancel"))
        Assert.Equal("<html><body>opened</body></html>", browser.WebBrowser1.DocumentText)
    End Sub
End Class
