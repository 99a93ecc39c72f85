Public Class StartTests
    Inherits UI

    <Fact>
    Public Sub LoadShowsTodayAndTheDefaultEnginesPlaceholder()
        Dim browser = Open()
        Assert.True(browser.Visible)
        Assert.Equal(Date.Now.ToLongDateString, browser.HelloToolStripMenuItem.Text)
        Assert.Equal("Search the Web with Bing", browser.ComboBox1.Text)
        Assert.Equal("http://home.example/", browser.TextBox1.Text)
    End Sub
End Class
