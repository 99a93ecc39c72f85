' Drives a single-window web browser built on the WinForms WebBrowser control: the address box,
' search box, toolbar buttons and many menu items all end in calls on WebBrowser1 such as
' Navigate, GoBack, ExecWB or a print or save dialog. Control comes back through the control's
' events. Navigated writes the real URL into TextBox1, appends it to the History setting and loads
' the site's favicon into PictureBox1; ProgressChanged feeds ProgressBar1; DocumentCompleted sets
' the window title, screens the URL and refills the search placeholder. Search text is appended to
' the URL prefix held in My.Settings.Search, and the same four prefix-to-label pairs are matched
' in Form1_Load, DocumentCompleted and ComboBox1_Click, so they must be changed together. Popup
' windows are redirected into new instances of this form, and several menu items open other forms
' or start external processes.
Imports System.ComponentModel
Imports System.IO
Imports System.Net

Public Class Form1

    ''' <summary>
    ''' Runs on every change of the address text, including changes made by code in Navigated,
    ''' Button10_Click and the menu handlers. The first test reads TextBox1.ToString, the control's
    ''' string form, which carries its text, so the substring anywhere in the box (case-sensitive)
    ''' clicks Button10 and sends the browser to the default page. Button10 then writes
    ''' "about:Home", which fires this handler again but no longer matches, so it does not loop.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        TextBox1.Show()

        'Experimental add-in - SmartDefender
        On Error Resume Next
        If TextBox1.ToString.Contains("porn") Then
            Button10.PerformClick()
        End If

        ' Both parts must hold: the text begins with "about" and the control's string form, which
        ' ends with the text, ends with "empire". For example, "about:empire" passes. And does not
        ' short-circuit, so both sides are always evaluated.
        If TextBox1.Text.StartsWith("about") And TextBox1.ToString.EndsWith("empire") Then
            WebBrowser1.Navigate("http://home.example")
        End If

    End Sub

    ''' <summary>
    ''' Navigates to whatever is typed, then, for the exact text "blank", issues a second Navigate
    ''' that replaces the first with about:Blank. The favicon is cleared here and refilled by
    ''' WebBrowser1_Navigated once the new page arrives. TextBox1_KeyDown also calls this with
    ''' Nothing for both arguments, which is harmless because neither is read.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        WebBrowser1.Navigate(TextBox1.Text)
        If TextBox1.Text = "blank" Then
            WebBrowser1.Navigate("about:Blank")
        End If
        PictureBox1.BackgroundImage = Nothing
    End Sub

    Private Sub B_Click(sender As Object, e As EventArgs) Handles B.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub F_Click(sender As Object, e As EventArgs) Handles F.Click
        WebBrowser1.GoForward()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        WebBrowser1.Refresh()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        WebBrowser1.Stop()
        On Error Resume Next

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        WebBrowser1.Navigate("http://home.example")
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        WebBrowser1.ShowPrintPreviewDialog()
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs)
        WebBrowser1.GoSearch()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs)
        WebBrowser1.GoSearch()
    End Sub

    Private Sub AboutEmpire10ToolStripMenuItem_Click(sender As Object, e As EventArgs)
        MsgBox("Version 1.4.9.3" & vbNewLine & "(c) 2012 Alex Sample", MsgBoxStyle.OkOnly, "About Empire Web Browser")
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Application.Exit()
    End Sub

    ''' <summary>
    ''' The search URL is the stored prefix followed by the escaped box text. With a prefix ending
    ''' in "?q=" and the text "cats &amp; dogs", EscapeDataString yields "cats%20%26%20dogs", so the
    ''' spaces and the ampersand cannot split the query. An empty box yields the bare prefix. If a
    ''' placeholder label is still in the box, that label is what gets searched.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        WebBrowser1.Navigate(My.Settings.Search & Uri.EscapeDataString(ComboBox1.Text))
    End Sub

    Private Sub ExitToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Each site menu item sends the browser to one fixed address; Navigated then fills in the
    ''' address box, history and icon as for any other page.
    ''' </summary>
    Private Sub FacebookToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FacebookToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.fb.me")
    End Sub

    Private Sub TwitterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TwitterToolStripMenuItem.Click
        WebBrowser1.Navigate("https://twitter.com")
    End Sub

    Private Sub LinkedInToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LinkedInToolStripMenuItem.Click
        WebBrowser1.Navigate("http://linkedin.com")
    End Sub

    Private Sub DeviantArtToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeviantArtToolStripMenuItem.Click
        WebBrowser1.Navigate("http://deviantart.com")
    End Sub

    Private Sub MySpaceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MySpaceToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.myspace.com")
    End Sub

    Private Sub BlogspotToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BlogspotToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.blogger.com")
    End Sub

    Private Sub WordPressToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WordPressToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.wordpress.com")
    End Sub

    Private Sub GoogleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GoogleToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.google.com")
    End Sub

    Private Sub YahooToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YahooToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.yahoo.com")
    End Sub

    Private Sub AolToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AolToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.aol.com")
    End Sub

    Private Sub OutlookToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OutlookToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.outlook.com")
    End Sub

    Private Sub HotmailToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HotmailToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.hotmail.com")
    End Sub

    Private Sub SkyDriveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SkyDriveToolStripMenuItem.Click
        WebBrowser1.Navigate("http://skydrive.com")
    End Sub

    Private Sub MsnToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MsnToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.msn.com")
    End Sub

    Private Sub WindowsLiveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WindowsLiveToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.microsoft.com")
    End Sub

    Private Sub GmailToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GmailToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.google.com/mail")
    End Sub

    Private Sub GooglePlusToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GooglePlusToolStripMenuItem.Click
        WebBrowser1.Navigate("http://plus.google.com")
    End Sub

    Private Sub GoogleDriveDocsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GoogleDriveDocsToolStripMenuItem.Click
        WebBrowser1.Navigate("http://drive.google.com")
    End Sub

    Private Sub GoogleSearchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GoogleSearchToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.google.com")
    End Sub

    Private Sub AboutEmpire10ToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles AboutEmpire10ToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    Private Sub HelpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem.Click
        WebBrowser1.Navigate("http://home.example/help")
    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        WebBrowser1.ShowSaveAsDialog()
    End Sub

    Private Sub CreditsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CreditsToolStripMenuItem.Click
        MsgBox("Thank you to our special partners." & vbNewLine & "Chris Example, weebies web browser" & vbNewLine & "Pat Example, BOLT Web Browser", MsgBoxStyle.OkOnly, "Credits - Empire Web Browser 1.5")
    End Sub


    Private Sub Button6_Click_1(sender As Object, e As EventArgs)
        WebBrowser1.Navigate("http://www.youtube.com")
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs)
        System.Diagnostics.Process.Start("rundll32.exe", "InetCpl.cpl,ClearMyTracksByProcess 4351")
    End Sub

    Private Sub Browse_pro(sender As Object, e As WebBrowserProgressChangedEventArgs)
        Dim current As Double = e.CurrentProgress
        Dim total As Double = e.MaximumProgress
        ProgressBar1.Value = CInt((current / total) * 100)

    End Sub

    Private Sub FileSupportTicketToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FileSupportTicketToolStripMenuItem.Click
        WebBrowser1.Navigate("http://tickets.example/tickets/")
    End Sub

    Private Sub ButtonThatDoesNothingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ButtonThatDoesNothingToolStripMenuItem.Click
        MsgBox("Do you like trains?", MsgBoxStyle.YesNo, "I like trains!")
    End Sub

    ''' <summary>
    ''' ShowDialog's result is not checked. If the user cancels, the file name stays empty, OpenFile
    ''' fails, and the empty Catch ends the handler with nothing changed.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        Dim objectofstreamreader As System.IO.StreamReader
        Dim openBox As New OpenFileDialog
        openBox.Filter = "HTML [*.html*]|*.html|All Files [*.*]|*.*"
        openBox.CheckFileExists = True
        openBox.Title = "Open Files"
        openBox.ShowDialog(Me)
        Try
            ' Opening and closing the file once stops an unopenable file before any reading
            ' starts. The whole file is then read as text and assigned to DocumentText, which
            ' renders it as a new document instead of navigating to the file's path.
            openBox.OpenFile().Close()
            objectofstreamreader = File.OpenText(openBox.FileName)
            WebBrowser1.DocumentText = objectofstreamreader.ReadToEnd()
            objectofstreamreader.Close()
        Catch myException As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs after each navigation. Every URL is appended to the History setting, repeats included,
    ''' and then copied into the address box, replacing labels such as "about:Home" that callers set
    ''' right after Navigate. With On Error Resume Next in force, a failure on any line moves on to
    ''' the next.
    ''' </summary>
    Private Sub WebBrowser1_Navigated(sender As Object, e As WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
        On Error Resume Next
        My.Settings.History.Add(WebBrowser1.Url.ToString)
        TextBox1.Text = WebBrowser1.Url.ToString

        ' The icon is fetched synchronously on the UI thread from /favicon.ico at the host root
        ' over plain http, whatever the page's scheme. Only DNS host names qualify; other host
        ' types clear the picture. If the request fails, webResp stays Nothing, the following
        ' lines fail in turn and img is still Nothing, so PictureBox1 is cleared instead of
        ' keeping the previous site's icon.
        Dim url As New Uri(TextBox1.Text)
        If url.HostNameType = UriHostNameType.Dns Then
            Dim img As System.Drawing.Image

            Dim favIco As String = "http://" + url.Host + "/favicon.ico"

            Dim webReq As System.Net.WebRequest = System.Net.WebRequest.Create(favIco)
            Dim webResp As System.Net.HttpWebResponse = webReq.GetResponse
            Dim stream As System.IO.Stream = webResp.GetResponseStream

            img = System.Drawing.Image.FromStream(stream)
            webResp.Close()

            PictureBox1.BackgroundImage = img

        Else
            PictureBox1.BackgroundImage = Nothing

        End If


    End Sub

    ''' <summary>
    ''' Sends the browser to the stored default page and labels the address box "about:Home"; the
    ''' label lasts only until WebBrowser1_Navigated writes the real URL. TextBox1_TextChanged also
    ''' clicks this button through code.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        WebBrowser1.Navigate(My.Settings.DefaultURL)
        TextBox1.Text = "about:Home"
    End Sub

    Private Sub DeliciousToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeliciousToolStripMenuItem.Click
        WebBrowser1.Navigate("http://del.icio.us")
    End Sub

    Private Sub TumblrToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TumblrToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.tumblr.com")
    End Sub

    Private Sub DiggToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiggToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.digg.com")

    End Sub

    Private Sub RedditToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RedditToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.reddit.com")
    End Sub

    Private Sub YouTubeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YouTubeToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.youtube.com")
    End Sub

    Private Sub PrintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintToolStripMenuItem.Click
        WebBrowser1.ShowPrintPreviewDialog()
    End Sub

    ''' <summary>
    ''' Names for the OLE command values passed to ExecWB on the browser's ActiveX object; of these,
    ''' only the optical zoom command and the don't-prompt option are used below.
    ''' </summary>
    Private Enum Exec
        OLECMDID_OPTICAL_ZOOM = 63
    End Enum

    Private Enum ExecOpt
        OLECMDEXECOPT_DODEFAULT = 0
        OLECMDEXECOPT_PROMPTUSER = 1
        OLECMDEXECOPT_DONTPROMPTUSER = 2
        OLECMDEXECOPT_SHOWHELP = 3
    End Enum

    ''' <summary>
    ''' Zoom presets. Each of these seven handlers reaches the underlying ActiveX browser through
    ''' ActiveXInstance and calls ExecWB with the optical zoom command and a percentage, here 50,
    ''' without prompting the user. The call is late-bound and resolved at run time, so a missing
    ''' object or a rejected value raises an error that On Error Resume Next discards, leaving the
    ''' zoom unchanged.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        On Error Resume Next
        Dim browser = WebBrowser1.ActiveXInstance
        browser.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_DONTPROMPTUSER, 50, DBNull.Value)
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        On Error Resume Next
        Dim browser = WebBrowser1.ActiveXInstance
        ' Same call at 100 percent, the normal size.
        browser.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_DONTPROMPTUSER, 100, DBNull.Value)
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        On Error Resume Next
        Dim browser = WebBrowser1.ActiveXInstance
        browser.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_DONTPROMPTUSER, 125, DBNull.Value)
    End Sub

    Private Sub ToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem5.Click
        On Error Resume Next
        Dim browser = WebBrowser1.ActiveXInstance
        browser.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_DONTPROMPTUSER, 150, DBNull.Value)
    End Sub

    Private Sub ToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem6.Click
        On Error Resume Next
        Dim browser = WebBrowser1.ActiveXInstance
        browser.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_DONTPROMPTUSER, 200, DBNull.Value)
    End Sub

    Private Sub ToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem7.Click
        On Error Resume Next
        Dim browser = WebBrowser1.ActiveXInstance
        browser.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_DONTPROMPTUSER, 300, DBNull.Value)
    End Sub

    Private Sub ToolStripMenuItem8_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem8.Click
        On Error Resume Next
        Dim browser = WebBrowser1.ActiveXInstance
        ' Same call at the largest preset, 1000 percent, ten times the normal size.
        browser.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_DONTPROMPTUSER, 1000, DBNull.Value)
    End Sub

    ''' <summary>
    ''' Only OK runs the command: Shell starts the system shutdown program with the -h switch and
    ''' returns without waiting. Cancel calls Me.Show on the already visible form, so the browser
    ''' simply carries on.
    ''' </summary>
    Private Sub HideEverythingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HideEverythingToolStripMenuItem.Click
        Dim answer As MsgBoxResult = MsgBox("Are you sure you want to send your PC to sleep mode?", MsgBoxStyle.OkCancel, "Whoa!")
        If answer = MsgBoxResult.Ok Then
            Shell("Shutdown -h", AppWinStyle.MinimizedFocus)
        End If

        If answer = MsgBoxResult.Cancel Then
            Me.Show()
        End If
    End Sub

    ''' <summary>
    ''' Each wipe item starts rundll32 with the Internet Options ClearMyTracksByProcess entry point
    ''' and its own numeric flag. Process.Start returns at once, so the wipe runs in a separate
    ''' process and this form never learns whether it finished.
    ''' </summary>
    Private Sub WipeCookiesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WipeCookiesToolStripMenuItem.Click
        System.Diagnostics.Process.Start("rundll32.exe", "InetCpl.cpl,ClearMyTracksByProcess 2")
    End Sub

    Private Sub WipeCacheToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WipeCacheToolStripMenuItem.Click
        System.Diagnostics.Process.Start("rundll32.exe", "InetCpl.cpl,ClearMyTracksByProcess 8")
    End Sub

    Private Sub WipeHistoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WipeHistoryToolStripMenuItem.Click
        System.Diagnostics.Process.Start("rundll32.exe", "InetCpl.cpl,ClearMyTracksByProcess 1")
    End Sub

    Private Sub WipeEverythingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WipeEverythingToolStripMenuItem.Click
        System.Diagnostics.Process.Start("rundll32.exe", "InetCpl.cpl,ClearMyTracksByProcess 255")
    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs)
        WebBrowser1.Navigate("http://en.wikipedia.org")
    End Sub

    Private Sub InternetOptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InternetOptionsToolStripMenuItem.Click
        ' Form10, Form2 and the other numbered forms are shown through their default instances, so
        ' a repeat click while one is open reuses that window instead of making a copy.
        Form10.Show()
    End Sub

    Private Sub NinjaNotesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NinjaNotesToolStripMenuItem.Click
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Copies the current page's HTML into Form9's text box before showing it, so the viewer holds
    ''' a snapshot that does not follow later navigation. Errors are skipped, so Form9 still opens
    ''' even if reading the document fails.
    ''' </summary>
    Private Sub SourceCodeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SourceCodeToolStripMenuItem.Click
        On Error Resume Next
        Dim page As String = WebBrowser1.DocumentText
        Form9.TextBox1.Text = page
        Form9.Show()
    End Sub

    Private Sub PropertiesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PropertiesToolStripMenuItem.Click
        WebBrowser1.ShowPropertiesDialog()
    End Sub

    ''' <summary>
    ''' Sets Maximum before Value so that a current value above the old maximum is accepted. Any
    ''' value outside the bar's range, or a maximum too large for Integer, throws, and the empty
    ''' Catch drops it silently, leaving the bar as it was.
    ''' </summary>
    Private Sub WebBrowser1_ProgressChanged(sender As Object, e As WebBrowserProgressChangedEventArgs) Handles WebBrowser1.ProgressChanged
        Try
            ProgressBar1.Maximum = e.MaximumProgress
            ProgressBar1.Value = e.CurrentProgress

        Catch ex As Exception
        End Try

    End Sub

    Private Sub ProgressBar1_Click(sender As Object, e As EventArgs) Handles ProgressBar1.Click

    End Sub

    ''' <summary>
    ''' Enter in the address box acts as the Go button by calling its handler directly.
    ''' </summary>
    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If (e.KeyValue = Keys.Enter) Then
            Button1_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Enter in the search box runs the same search as Button7.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBox1.KeyDown
        If (e.KeyValue = Keys.Enter) Then
            Button7_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Runs once per finished document, which can be more than once per page when frames load. An
    ''' untitled page gives a window title that starts with the separator.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        On Error Resume Next
        Text = WebBrowser1.DocumentTitle + " - Empire Open Source Web Browser 1.5"
        ProgressBar1.Visible = True

        ' Case-sensitive substring test on the finished URL; any answer but Yes goes on to Bing. The
        ' Bing address does not match, so the check does not repeat.
        If e.Url.ToString.Contains("porn") Then
            If MsgBox("This site contains inappropriate content." & vbNewLine & "Would you still like to visit this site?", MsgBoxStyle.YesNoCancel, "Empire SmartDefender Experimental") <> MsgBoxResult.Yes Then
                WebBrowser1.Navigate("http://www.bing.com")
            End If
            On Error Resume Next
        End If

        On Error Resume Next
        ' The placeholder is refilled only when the search box is empty, so text the user typed
        ' survives page loads. The prefix comparisons are exact string matches, and a Search value
        ' that matches none leaves the box empty.
        If ComboBox1.Text = "" Then
            If My.Settings.Search = "http://www.bing.com/search?q=" Then
                ComboBox1.Text = "Search the Web with Bing"
            End If

            If My.Settings.Search = "http://www.google.com/search?as_q=" Then
                ComboBox1.Text = "Find websites with Google"
            End If

            If My.Settings.Search = "http://www.youtube.com/results?search_query=" Then
                ComboBox1.Text = "Find videos with YouTube"
            End If

            If My.Settings.Search = "http://search.yahoo.com/search;_ylt=AmOyiOv9inR66QBNy6Txv_KbvZx4?p=" Then
                ComboBox1.Text = "Search securely with Yahoo!"
            End If
        End If
    End Sub

    Private Sub WikipediaToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        WebBrowser1.Navigate("http://en.wikipedia.org")
    End Sub

    Private Sub EHowToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EHowToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.ehow.com")
    End Sub

    Private Sub SourceforgeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SourceforgeToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.sourceforge.net")
    End Sub

    ''' <summary>
    ''' Intercepts requests for a new window. The target is the href of the document's active
    ''' element, normally the link just clicked. Showing the new Form1 runs its Load, which starts
    ''' the default-page navigation, and the Navigate call after Show then replaces that with the
    ''' link. Setting Cancel stops the control's own popup. Errors are skipped, so the new form
    ''' still appears and the popup is still cancelled even when no href is found.
    ''' </summary>
    Private Sub webBrowser1_NewWindow(sender As Object, e As CancelEventArgs) Handles WebBrowser1.NewWindow
        On Error Resume Next
        Dim NewWindowLink As HtmlElement = WebBrowser1.Document.ActiveElement
        Dim Link = NewWindowLink.GetAttribute("href")

        Dim NewForm = New Form1
        NewForm.Show()


        NewForm.WebBrowser1.Navigate(Link)
        e.Cancel = True
    End Sub

    Private Sub EasterEggToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EasterEggToolStripMenuItem.Click
        Form5.Show()
    End Sub

    Private Sub PageSetupToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PageSetupToolStripMenuItem.Click
        WebBrowser1.ShowPageSetupDialog()
    End Sub

    Private Sub UselessTimerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UselessTimerToolStripMenuItem.Click
        Form6.Show()
    End Sub

    Private Sub BadIdeasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BadIdeasToolStripMenuItem.Click
        Form7.Show()
    End Sub

    Private Sub EmpireBrowserDeveloperNetworkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EmpireBrowserDeveloperNetworkToolStripMenuItem.Click
        ' As with Button10, the about: label is shown only until Navigated overwrites it with the
        ' real URL.
        WebBrowser1.Navigate("http://devnet.example")
        TextBox1.Text = "about:devs"
    End Sub

    Private Sub FileABugReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FileABugReportToolStripMenuItem.Click
        WebBrowser1.Navigate("http://home.example/help")
        TextBox1.Text = "about:Help"
    End Sub

    Private Sub NotifyIcon2_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon2.MouseDoubleClick
        WebBrowser1.Navigate("http://chat.example")
    End Sub

    Private Sub ChattrToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChattrToolStripMenuItem.Click
        WebBrowser1.Navigate("http://chat.example")
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    ''' <summary>
    ''' Yes hides Panel2 and No shows it; nothing here saves the choice.
    ''' </summary>
    Private Sub Button6_Click_2(sender As Object, e As EventArgs) Handles Button6.Click
        Dim answer As MsgBoxResult = MsgBox("Are you sure you want to delete the search bar?" & vbNewLine & "This will be only for this browsing session and it will be restored in the next.", MsgBoxStyle.YesNo, "Empire Alert")
        If answer = MsgBoxResult.Yes Then
            Panel2.Hide()

        End If
        If answer = MsgBoxResult.No Then
            Panel2.Show()
        End If
    End Sub

    Private Sub CrashReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CrashReportToolStripMenuItem.Click
        WebBrowser1.Navigate("http://tickets.example/tickets")
    End Sub

    Private Sub DocumentationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DocumentationToolStripMenuItem.Click
        ' Cancel on the first question ends here; the FAQ page opens only on OK, then Yes.
        If MsgBox("Click OK to view documentation.", MsgBoxStyle.OkCancel, "View Documentation") = MsgBoxResult.Cancel Then Exit Sub
        If MessageBox.Show("Are you sure you want to leave this page?", "Empire Alert", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            WebBrowser1.Navigate("http://home.example/FAQ")
        End If
    End Sub

    ''' <summary>
    ''' Starts the default-page navigation, puts the "about:Home" label in the address box until
    ''' Navigated replaces it, and writes today's long date into the calendar menu item. The date is
    ''' set once at load and is not refreshed while the window stays open.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        WebBrowser1.Navigate(My.Settings.DefaultURL)
        TextBox1.Text = "about:Home"
        EmpireCalendarToolStripMenuItem.Text = Date.Now.ToLongDateString
        ' Maps the stored search prefix to its placeholder label. Only exact matches count, and
        ' with no match the search box starts empty.
        If My.Settings.Search = "http://www.bing.com/search?q=" Then
            ComboBox1.Text = "Search the Web with Bing"
        End If

        If My.Settings.Search = "http://www.google.com/search?as_q=" Then
            ComboBox1.Text = "Find websites with Google"
        End If

        If My.Settings.Search = "http://www.youtube.com/results?search_query=" Then
            ComboBox1.Text = "Find videos with YouTube"
        End If

        If My.Settings.Search = "http://search.yahoo.com/search;_ylt=AmOyiOv9inR66QBNy6Txv_KbvZx4?p=" Then
            ComboBox1.Text = "Search securely with Yahoo!"
        End If

    End Sub

    Private Sub EmpireUpdateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EmpireUpdateToolStripMenuItem.Click
        Form11.Show()
    End Sub

    Private Sub EmpireCalendarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EmpireCalendarToolStripMenuItem.Click
        Form12.Show()
    End Sub

    ''' <summary>
    ''' Clears the box on click only when it shows one of the four exact placeholder labels, so a
    ''' label is not searched by mistake. Any other text, including a real query, is left alone.
    ''' </summary>
    Private Sub ComboBox1_Click(sender As Object, e As EventArgs) Handles ComboBox1.Click
        On Error Resume Next
        If ComboBox1.Text = "Search the Web with Bing" Or
            ComboBox1.Text = "Find websites with Google" Or
            ComboBox1.Text = "Find videos with YouTube" Or
            ComboBox1.Text = "Search securely with Yahoo!" Then
            ComboBox1.Text = ""

        End If
    End Sub

    Private Sub FindInPageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FindInPageToolStripMenuItem.Click
        On Error Resume Next
        ' Sends Ctrl+F to whichever control has keyboard focus, so the search depends on the
        ' browser control's own find handling when it holds focus. SendKeys queues the keys and
        ' returns at once.
        System.Windows.Forms.SendKeys.Send("^f")
    End Sub
End Class
