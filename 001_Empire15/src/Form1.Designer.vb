<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.WordPressToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoogleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GooglePlusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoogleDriveDocsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoogleSearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YouTubeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YahooToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsLiveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutlookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HotmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SkyDriveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MsnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutEmpire10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreditsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileSupportTicketToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ButtonThatDoesNothingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlogspotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MySpaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SourceCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecommendedSitesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WikipediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EHowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SourceforgeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindInPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SocialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacebookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TwitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinkedInToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeviantArtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeliciousToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TumblrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiggToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChattrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrivacyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideEverythingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WipeCookiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WipeCacheToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WipeHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WipeEverythingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternetOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PageSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NinjaNotesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmpireUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmpireCalendarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EasterEggToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UselessTimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BadIdeasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DevelopersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmpireBrowserDeveloperNetworkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileABugReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CrashReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DocumentationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.F = New System.Windows.Forms.Button()
        Me.B = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.NotifyIcon2 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WordPressToolStripMenuItem
        '
        Me.WordPressToolStripMenuItem.Image = CType(resources.GetObject("WordPressToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WordPressToolStripMenuItem.Name = "WordPressToolStripMenuItem"
        Me.WordPressToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.WordPressToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.WordPressToolStripMenuItem.Text = "WordPress"
        '
        'GoogleToolStripMenuItem
        '
        Me.GoogleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GmailToolStripMenuItem, Me.GooglePlusToolStripMenuItem, Me.GoogleDriveDocsToolStripMenuItem, Me.GoogleSearchToolStripMenuItem, Me.YouTubeToolStripMenuItem})
        Me.GoogleToolStripMenuItem.Image = CType(resources.GetObject("GoogleToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GoogleToolStripMenuItem.Name = "GoogleToolStripMenuItem"
        Me.GoogleToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.GoogleToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.GoogleToolStripMenuItem.Text = "Google"
        '
        'GmailToolStripMenuItem
        '
        Me.GmailToolStripMenuItem.Image = CType(resources.GetObject("GmailToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GmailToolStripMenuItem.Name = "GmailToolStripMenuItem"
        Me.GmailToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.GmailToolStripMenuItem.Text = "Gmail"
        '
        'GooglePlusToolStripMenuItem
        '
        Me.GooglePlusToolStripMenuItem.Image = CType(resources.GetObject("GooglePlusToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GooglePlusToolStripMenuItem.Name = "GooglePlusToolStripMenuItem"
        Me.GooglePlusToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.GooglePlusToolStripMenuItem.Text = "Google Plus"
        '
        'GoogleDriveDocsToolStripMenuItem
        '
        Me.GoogleDriveDocsToolStripMenuItem.Image = CType(resources.GetObject("GoogleDriveDocsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GoogleDriveDocsToolStripMenuItem.Name = "GoogleDriveDocsToolStripMenuItem"
        Me.GoogleDriveDocsToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.GoogleDriveDocsToolStripMenuItem.Text = "Google Drive/Docs"
        '
        'GoogleSearchToolStripMenuItem
        '
        Me.GoogleSearchToolStripMenuItem.Image = CType(resources.GetObject("GoogleSearchToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GoogleSearchToolStripMenuItem.Name = "GoogleSearchToolStripMenuItem"
        Me.GoogleSearchToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.GoogleSearchToolStripMenuItem.Text = "Google Search"
        '
        'YouTubeToolStripMenuItem
        '
        Me.YouTubeToolStripMenuItem.Image = CType(resources.GetObject("YouTubeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.YouTubeToolStripMenuItem.Name = "YouTubeToolStripMenuItem"
        Me.YouTubeToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.YouTubeToolStripMenuItem.Text = "YouTube"
        '
        'YahooToolStripMenuItem
        '
        Me.YahooToolStripMenuItem.Image = CType(resources.GetObject("YahooToolStripMenuItem.Image"), System.Drawing.Image)
        Me.YahooToolStripMenuItem.Name = "YahooToolStripMenuItem"
        Me.YahooToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.YahooToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.YahooToolStripMenuItem.Text = "Yahoo"
        '
        'AolToolStripMenuItem
        '
        Me.AolToolStripMenuItem.Image = CType(resources.GetObject("AolToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AolToolStripMenuItem.Name = "AolToolStripMenuItem"
        Me.AolToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.AolToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.AolToolStripMenuItem.Text = "Aol"
        '
        'WindowsLiveToolStripMenuItem
        '
        Me.WindowsLiveToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OutlookToolStripMenuItem, Me.HotmailToolStripMenuItem, Me.SkyDriveToolStripMenuItem, Me.MsnToolStripMenuItem})
        Me.WindowsLiveToolStripMenuItem.Image = CType(resources.GetObject("WindowsLiveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WindowsLiveToolStripMenuItem.Name = "WindowsLiveToolStripMenuItem"
        Me.WindowsLiveToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.WindowsLiveToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.WindowsLiveToolStripMenuItem.Text = "Microsoft"
        '
        'OutlookToolStripMenuItem
        '
        Me.OutlookToolStripMenuItem.Image = CType(resources.GetObject("OutlookToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OutlookToolStripMenuItem.Name = "OutlookToolStripMenuItem"
        Me.OutlookToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.OutlookToolStripMenuItem.Text = "Outlook"
        '
        'HotmailToolStripMenuItem
        '
        Me.HotmailToolStripMenuItem.Image = CType(resources.GetObject("HotmailToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HotmailToolStripMenuItem.Name = "HotmailToolStripMenuItem"
        Me.HotmailToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.HotmailToolStripMenuItem.Text = "Hotmail"
        '
        'SkyDriveToolStripMenuItem
        '
        Me.SkyDriveToolStripMenuItem.Image = CType(resources.GetObject("SkyDriveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SkyDriveToolStripMenuItem.Name = "SkyDriveToolStripMenuItem"
        Me.SkyDriveToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.SkyDriveToolStripMenuItem.Text = "SkyDrive"
        '
        'MsnToolStripMenuItem
        '
        Me.MsnToolStripMenuItem.Image = CType(resources.GetObject("MsnToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MsnToolStripMenuItem.Name = "MsnToolStripMenuItem"
        Me.MsnToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.MsnToolStripMenuItem.Text = "Msn"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutEmpire10ToolStripMenuItem, Me.HelpToolStripMenuItem, Me.CreditsToolStripMenuItem, Me.FileSupportTicketToolStripMenuItem, Me.ButtonThatDoesNothingToolStripMenuItem})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'AboutEmpire10ToolStripMenuItem
        '
        Me.AboutEmpire10ToolStripMenuItem.Name = "AboutEmpire10ToolStripMenuItem"
        Me.AboutEmpire10ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.AboutEmpire10ToolStripMenuItem.Text = "About Empire 1.5"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'CreditsToolStripMenuItem
        '
        Me.CreditsToolStripMenuItem.Name = "CreditsToolStripMenuItem"
        Me.CreditsToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.CreditsToolStripMenuItem.Text = "Credits"
        '
        'FileSupportTicketToolStripMenuItem
        '
        Me.FileSupportTicketToolStripMenuItem.Name = "FileSupportTicketToolStripMenuItem"
        Me.FileSupportTicketToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.FileSupportTicketToolStripMenuItem.Text = "File Support Ticket"
        '
        'ButtonThatDoesNothingToolStripMenuItem
        '
        Me.ButtonThatDoesNothingToolStripMenuItem.Name = "ButtonThatDoesNothingToolStripMenuItem"
        Me.ButtonThatDoesNothingToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ButtonThatDoesNothingToolStripMenuItem.Text = "I Like Trains"
        '
        'BlogspotToolStripMenuItem
        '
        Me.BlogspotToolStripMenuItem.Image = CType(resources.GetObject("BlogspotToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BlogspotToolStripMenuItem.Name = "BlogspotToolStripMenuItem"
        Me.BlogspotToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.BlogspotToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.BlogspotToolStripMenuItem.Text = "Blogger"
        '
        'MySpaceToolStripMenuItem
        '
        Me.MySpaceToolStripMenuItem.Image = CType(resources.GetObject("MySpaceToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MySpaceToolStripMenuItem.Name = "MySpaceToolStripMenuItem"
        Me.MySpaceToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.MySpaceToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.MySpaceToolStripMenuItem.Text = "MySpace"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.ProgressBar1)
        Me.Panel1.Controls.Add(Me.MenuStrip1)
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1073, 32)
        Me.Panel1.TabIndex = 27
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(355, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Controls.Add(Me.ComboBox1)
        Me.Panel2.Controls.Add(Me.Button7)
        Me.Panel2.Location = New System.Drawing.Point(472, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(465, 41)
        Me.Panel2.TabIndex = 2
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(444, 3)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(18, 19)
        Me.Button6.TabIndex = 33
        Me.Button6.Text = "X"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.AllowDrop = True
        Me.ComboBox1.Location = New System.Drawing.Point(3, 3)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(324, 21)
        Me.ComboBox1.TabIndex = 30
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(333, 2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(108, 21)
        Me.Button7.TabIndex = 26
        Me.Button7.Text = "Search the Web"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(943, 0)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(130, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 1
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ViewToolStripMenuItem, Me.SocialToolStripMenuItem, Me.PrivacyToolStripMenuItem, Me.AboutToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.MoreToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1073, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveToolStripMenuItem, Me.OpenToolStripMenuItem, Me.PrintToolStripMenuItem, Me.ExitToolStripMenuItem, Me.PropertiesToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeyDisplayString = "Alt+F4"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'PropertiesToolStripMenuItem
        '
        Me.PropertiesToolStripMenuItem.Name = "PropertiesToolStripMenuItem"
        Me.PropertiesToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PropertiesToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.PropertiesToolStripMenuItem.Text = "Properties"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SourceCodeToolStripMenuItem, Me.RecommendedSitesToolStripMenuItem, Me.FindInPageToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'SourceCodeToolStripMenuItem
        '
        Me.SourceCodeToolStripMenuItem.Name = "SourceCodeToolStripMenuItem"
        Me.SourceCodeToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.SourceCodeToolStripMenuItem.Text = "Source Code"
        '
        'RecommendedSitesToolStripMenuItem
        '
        Me.RecommendedSitesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WikipediaToolStripMenuItem, Me.EHowToolStripMenuItem, Me.SourceforgeToolStripMenuItem})
        Me.RecommendedSitesToolStripMenuItem.Name = "RecommendedSitesToolStripMenuItem"
        Me.RecommendedSitesToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.RecommendedSitesToolStripMenuItem.Text = "Recommended Sites"
        '
        'WikipediaToolStripMenuItem
        '
        Me.WikipediaToolStripMenuItem.Image = CType(resources.GetObject("WikipediaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WikipediaToolStripMenuItem.Name = "WikipediaToolStripMenuItem"
        Me.WikipediaToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.WikipediaToolStripMenuItem.Text = "Wikipedia"
        '
        'EHowToolStripMenuItem
        '
        Me.EHowToolStripMenuItem.Image = CType(resources.GetObject("EHowToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EHowToolStripMenuItem.Name = "EHowToolStripMenuItem"
        Me.EHowToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.EHowToolStripMenuItem.Text = "eHow"
        '
        'SourceforgeToolStripMenuItem
        '
        Me.SourceforgeToolStripMenuItem.Image = CType(resources.GetObject("SourceforgeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SourceforgeToolStripMenuItem.Name = "SourceforgeToolStripMenuItem"
        Me.SourceforgeToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.SourceforgeToolStripMenuItem.Text = "Sourceforge"
        '
        'FindInPageToolStripMenuItem
        '
        Me.FindInPageToolStripMenuItem.Name = "FindInPageToolStripMenuItem"
        Me.FindInPageToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.FindInPageToolStripMenuItem.Text = "Find in Page"
        '
        'SocialToolStripMenuItem
        '
        Me.SocialToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FacebookToolStripMenuItem, Me.TwitterToolStripMenuItem, Me.LinkedInToolStripMenuItem, Me.DeviantArtToolStripMenuItem, Me.MySpaceToolStripMenuItem, Me.BlogspotToolStripMenuItem, Me.WordPressToolStripMenuItem, Me.GoogleToolStripMenuItem, Me.YahooToolStripMenuItem, Me.AolToolStripMenuItem, Me.WindowsLiveToolStripMenuItem, Me.DeliciousToolStripMenuItem, Me.TumblrToolStripMenuItem, Me.DiggToolStripMenuItem, Me.RedditToolStripMenuItem, Me.ChattrToolStripMenuItem})
        Me.SocialToolStripMenuItem.Name = "SocialToolStripMenuItem"
        Me.SocialToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.SocialToolStripMenuItem.Text = "Social"
        '
        'FacebookToolStripMenuItem
        '
        Me.FacebookToolStripMenuItem.Image = CType(resources.GetObject("FacebookToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FacebookToolStripMenuItem.Name = "FacebookToolStripMenuItem"
        Me.FacebookToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.FacebookToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.FacebookToolStripMenuItem.Text = "Facebook"
        '
        'TwitterToolStripMenuItem
        '
        Me.TwitterToolStripMenuItem.Image = CType(resources.GetObject("TwitterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TwitterToolStripMenuItem.Name = "TwitterToolStripMenuItem"
        Me.TwitterToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.TwitterToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.TwitterToolStripMenuItem.Text = "Twitter"
        '
        'LinkedInToolStripMenuItem
        '
        Me.LinkedInToolStripMenuItem.Image = CType(resources.GetObject("LinkedInToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LinkedInToolStripMenuItem.Name = "LinkedInToolStripMenuItem"
        Me.LinkedInToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LinkedInToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.LinkedInToolStripMenuItem.Text = "LinkedIn"
        '
        'DeviantArtToolStripMenuItem
        '
        Me.DeviantArtToolStripMenuItem.Image = CType(resources.GetObject("DeviantArtToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DeviantArtToolStripMenuItem.Name = "DeviantArtToolStripMenuItem"
        Me.DeviantArtToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DeviantArtToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.DeviantArtToolStripMenuItem.Text = "DeviantArt"
        '
        'DeliciousToolStripMenuItem
        '
        Me.DeliciousToolStripMenuItem.Image = CType(resources.GetObject("DeliciousToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DeliciousToolStripMenuItem.Name = "DeliciousToolStripMenuItem"
        Me.DeliciousToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.DeliciousToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.DeliciousToolStripMenuItem.Text = "Delicious"
        '
        'TumblrToolStripMenuItem
        '
        Me.TumblrToolStripMenuItem.Image = CType(resources.GetObject("TumblrToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TumblrToolStripMenuItem.Name = "TumblrToolStripMenuItem"
        Me.TumblrToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.TumblrToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.TumblrToolStripMenuItem.Text = "Tumblr"
        '
        'DiggToolStripMenuItem
        '
        Me.DiggToolStripMenuItem.Image = CType(resources.GetObject("DiggToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DiggToolStripMenuItem.Name = "DiggToolStripMenuItem"
        Me.DiggToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.D9), System.Windows.Forms.Keys)
        Me.DiggToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.DiggToolStripMenuItem.Text = "Digg"
        '
        'RedditToolStripMenuItem
        '
        Me.RedditToolStripMenuItem.Image = CType(resources.GetObject("RedditToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RedditToolStripMenuItem.Name = "RedditToolStripMenuItem"
        Me.RedditToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.RedditToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.RedditToolStripMenuItem.Text = "Reddit"
        '
        'ChattrToolStripMenuItem
        '
        Me.ChattrToolStripMenuItem.Image = CType(resources.GetObject("ChattrToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ChattrToolStripMenuItem.Name = "ChattrToolStripMenuItem"
        Me.ChattrToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ChattrToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.ChattrToolStripMenuItem.Text = "Chattr"
        '
        'PrivacyToolStripMenuItem
        '
        Me.PrivacyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HideEverythingToolStripMenuItem, Me.WipeCookiesToolStripMenuItem, Me.WipeCacheToolStripMenuItem, Me.WipeHistoryToolStripMenuItem, Me.WipeEverythingToolStripMenuItem})
        Me.PrivacyToolStripMenuItem.Name = "PrivacyToolStripMenuItem"
        Me.PrivacyToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.PrivacyToolStripMenuItem.Text = "Privacy"
        '
        'HideEverythingToolStripMenuItem
        '
        Me.HideEverythingToolStripMenuItem.Name = "HideEverythingToolStripMenuItem"
        Me.HideEverythingToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.HideEverythingToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.HideEverythingToolStripMenuItem.Text = "Panic Button"
        '
        'WipeCookiesToolStripMenuItem
        '
        Me.WipeCookiesToolStripMenuItem.Name = "WipeCookiesToolStripMenuItem"
        Me.WipeCookiesToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.WipeCookiesToolStripMenuItem.Text = "Wipe Cookies"
        '
        'WipeCacheToolStripMenuItem
        '
        Me.WipeCacheToolStripMenuItem.Name = "WipeCacheToolStripMenuItem"
        Me.WipeCacheToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.WipeCacheToolStripMenuItem.Text = "Wipe Cache"
        '
        'WipeHistoryToolStripMenuItem
        '
        Me.WipeHistoryToolStripMenuItem.Name = "WipeHistoryToolStripMenuItem"
        Me.WipeHistoryToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.WipeHistoryToolStripMenuItem.Text = "Wipe History"
        '
        'WipeEverythingToolStripMenuItem
        '
        Me.WipeEverythingToolStripMenuItem.Name = "WipeEverythingToolStripMenuItem"
        Me.WipeEverythingToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.WipeEverythingToolStripMenuItem.Text = "Wipe Everything"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZoomToolStripMenuItem, Me.InternetOptionsToolStripMenuItem, Me.PageSetupToolStripMenuItem, Me.SearchBarToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'ZoomToolStripMenuItem
        '
        Me.ZoomToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8})
        Me.ZoomToolStripMenuItem.Name = "ZoomToolStripMenuItem"
        Me.ZoomToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.ZoomToolStripMenuItem.Text = "Zoom"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(142, 22)
        Me.ToolStripMenuItem2.Text = "50%"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.ShortcutKeyDisplayString = ""
        Me.ToolStripMenuItem3.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D0), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(142, 22)
        Me.ToolStripMenuItem3.Text = "100%"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(142, 22)
        Me.ToolStripMenuItem4.Text = "125%"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(142, 22)
        Me.ToolStripMenuItem5.Text = "150%"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(142, 22)
        Me.ToolStripMenuItem6.Text = "200%"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(142, 22)
        Me.ToolStripMenuItem7.Text = "300%"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(142, 22)
        Me.ToolStripMenuItem8.Text = "1000%"
        '
        'InternetOptionsToolStripMenuItem
        '
        Me.InternetOptionsToolStripMenuItem.Name = "InternetOptionsToolStripMenuItem"
        Me.InternetOptionsToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.InternetOptionsToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.InternetOptionsToolStripMenuItem.Text = "Internet Options"
        '
        'PageSetupToolStripMenuItem
        '
        Me.PageSetupToolStripMenuItem.Name = "PageSetupToolStripMenuItem"
        Me.PageSetupToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.PageSetupToolStripMenuItem.Text = "Page Setup"
        '
        'SearchBarToolStripMenuItem
        '
        Me.SearchBarToolStripMenuItem.Checked = True
        Me.SearchBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SearchBarToolStripMenuItem.Name = "SearchBarToolStripMenuItem"
        Me.SearchBarToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.SearchBarToolStripMenuItem.Text = "Search Bar"
        '
        'MoreToolStripMenuItem
        '
        Me.MoreToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NinjaNotesToolStripMenuItem, Me.EmpireUpdateToolStripMenuItem, Me.EmpireCalendarToolStripMenuItem, Me.EasterEggToolStripMenuItem, Me.UselessTimerToolStripMenuItem, Me.BadIdeasToolStripMenuItem, Me.DevelopersToolStripMenuItem, Me.DocumentationToolStripMenuItem})
        Me.MoreToolStripMenuItem.Name = "MoreToolStripMenuItem"
        Me.MoreToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.MoreToolStripMenuItem.Text = "More"
        '
        'NinjaNotesToolStripMenuItem
        '
        Me.NinjaNotesToolStripMenuItem.Image = CType(resources.GetObject("NinjaNotesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NinjaNotesToolStripMenuItem.Name = "NinjaNotesToolStripMenuItem"
        Me.NinjaNotesToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.NinjaNotesToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.NinjaNotesToolStripMenuItem.Text = "NinjaNotes"
        '
        'EmpireUpdateToolStripMenuItem
        '
        Me.EmpireUpdateToolStripMenuItem.Image = CType(resources.GetObject("EmpireUpdateToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EmpireUpdateToolStripMenuItem.Name = "EmpireUpdateToolStripMenuItem"
        Me.EmpireUpdateToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.EmpireUpdateToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.EmpireUpdateToolStripMenuItem.Text = "Empire Update"
        '
        'EmpireCalendarToolStripMenuItem
        '
        Me.EmpireCalendarToolStripMenuItem.Name = "EmpireCalendarToolStripMenuItem"
        Me.EmpireCalendarToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.EmpireCalendarToolStripMenuItem.Text = "Empire Calendar"
        '
        'EasterEggToolStripMenuItem
        '
        Me.EasterEggToolStripMenuItem.Name = "EasterEggToolStripMenuItem"
        Me.EasterEggToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.EasterEggToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.EasterEggToolStripMenuItem.Text = "Easter Egg"
        Me.EasterEggToolStripMenuItem.Visible = False
        '
        'UselessTimerToolStripMenuItem
        '
        Me.UselessTimerToolStripMenuItem.Name = "UselessTimerToolStripMenuItem"
        Me.UselessTimerToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.UselessTimerToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.UselessTimerToolStripMenuItem.Text = "Useless Timer"
        '
        'BadIdeasToolStripMenuItem
        '
        Me.BadIdeasToolStripMenuItem.Name = "BadIdeasToolStripMenuItem"
        Me.BadIdeasToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F10
        Me.BadIdeasToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.BadIdeasToolStripMenuItem.Text = "Bad Ideas"
        Me.BadIdeasToolStripMenuItem.Visible = False
        '
        'DevelopersToolStripMenuItem
        '
        Me.DevelopersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmpireBrowserDeveloperNetworkToolStripMenuItem, Me.FileABugReportToolStripMenuItem, Me.CrashReportToolStripMenuItem})
        Me.DevelopersToolStripMenuItem.Name = "DevelopersToolStripMenuItem"
        Me.DevelopersToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.DevelopersToolStripMenuItem.Text = "Developers"
        '
        'EmpireBrowserDeveloperNetworkToolStripMenuItem
        '
        Me.EmpireBrowserDeveloperNetworkToolStripMenuItem.Name = "EmpireBrowserDeveloperNetworkToolStripMenuItem"
        Me.EmpireBrowserDeveloperNetworkToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.EmpireBrowserDeveloperNetworkToolStripMenuItem.Text = "Empire Browser Developer Network"
        '
        'FileABugReportToolStripMenuItem
        '
        Me.FileABugReportToolStripMenuItem.Name = "FileABugReportToolStripMenuItem"
        Me.FileABugReportToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.FileABugReportToolStripMenuItem.Text = "File a Bug Report"
        '
        'CrashReportToolStripMenuItem
        '
        Me.CrashReportToolStripMenuItem.Name = "CrashReportToolStripMenuItem"
        Me.CrashReportToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.CrashReportToolStripMenuItem.Text = "Crash Report"
        '
        'DocumentationToolStripMenuItem
        '
        Me.DocumentationToolStripMenuItem.Name = "DocumentationToolStripMenuItem"
        Me.DocumentationToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.DocumentationToolStripMenuItem.Text = "FAQ"
        '
        'Button5
        '
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.Location = New System.Drawing.Point(969, 40)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(52, 44)
        Me.Button5.TabIndex = 25
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(1027, 38)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(47, 49)
        Me.Button4.TabIndex = 24
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(922, 41)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(41, 43)
        Me.Button3.TabIndex = 23
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(875, 41)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(41, 43)
        Me.Button2.TabIndex = 22
        Me.Button2.UseVisualStyleBackColor = True
        '
        'F
        '
        Me.F.BackgroundImage = CType(resources.GetObject("F.BackgroundImage"), System.Drawing.Image)
        Me.F.Location = New System.Drawing.Point(39, 45)
        Me.F.Name = "F"
        Me.F.Size = New System.Drawing.Size(32, 34)
        Me.F.TabIndex = 21
        Me.F.UseVisualStyleBackColor = False
        '
        'B
        '
        Me.B.BackgroundImage = CType(resources.GetObject("B.BackgroundImage"), System.Drawing.Image)
        Me.B.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.B.Location = New System.Drawing.Point(1, 44)
        Me.B.Name = "B"
        Me.B.Size = New System.Drawing.Size(32, 36)
        Me.B.TabIndex = 20
        Me.B.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(1, 94)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(1073, 566)
        Me.WebBrowser1.TabIndex = 19
        Me.WebBrowser1.Url = New System.Uri("", System.UriKind.Relative)
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Button1.Location = New System.Drawing.Point(749, 41)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 43)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "Go!"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIcon1.BalloonTipText = "You Rock!"
        Me.NotifyIcon1.BalloonTipTitle = "Empire Browser"
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "If you can read this, you must be pretty important!"
        Me.NotifyIcon1.Visible = True
        '
        'TextBox1
        '
        Me.TextBox1.AllowDrop = True
        Me.TextBox1.AutoCompleteCustomSource.AddRange(New String() {"http://www.google.com", "http://www.bing.com", "http://www.facebook.com", "http://www.msn.com", "http://www.microsoft.com", "http://www.apple.com", "http://www.youtube.com", "http://www.twitter.com", "http://www.outlook.com", "http://www.yahoo.com", "http://www.amazon.com", "http://www.blogspot.com", "http://www.linkedin.com", "http://www.deviantart.com", "http://www.icloud.com", "http://www.hotmail.com", "http://www.aol.com", "http://en.wikipedia.org", "http://home.example", "http://www.pbs.org", "http://www.cbc.ca", "http://www.bbc.co.uk", "http://www.nbc.com", "http://www.cbs.com", "http://www.abc.com", "http://www.ctv.ca", "http://www.globaltv.com", "http://www.fb.me", "http://www.goo.gl", "http://www.alexa.com", "http://www.siteadvisor.com", "http://www.wikimedia.org", "http://www.wikia.com", "http://www.wordpress.com", "http://www.babylon.com", "http://www.foursquare.com", "http://www.pinterest.com", "http://www.tumblr.com", "http://www.paypal.com", "http://www.craigslist.com", "http://www.ask.com", "http://www.blogger.com", "http://www.go.com", "http://www.pcmag.com", "http://www.w3c.org", "http://www.windowsphone.com", "http://www.miniclip.com", "http://www.sourceforge.com", "http://www.weebly.com", "http://www.wix.com", "http://www.nba.com", "http://www.nhl.com", "http://www.mlb.com", "http://www.mozilla.org", "http://www.dailymotion.com", "http://www.vimeo.com", "http://www.imdb.com", "http://www.avg.com", "http://www.flickr.com", "http://www.photobucket.com", "http://www.picasa.com", "http://www.skydrive.com", "http://www.cnn.com", "http://www.ebay.com", "http://www.adobe.com", "http://espn.go.com", "http://www.blogspot.com"})
        Me.TextBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.TextBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.TextBox1.HideSelection = False
        Me.TextBox1.Location = New System.Drawing.Point(106, 48)
        Me.TextBox1.MaxLength = 60000
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(637, 26)
        Me.TextBox1.TabIndex = 17
        Me.TextBox1.WordWrap = False
        '
        'Button10
        '
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.Location = New System.Drawing.Point(827, 41)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(42, 43)
        Me.Button10.TabIndex = 31
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(77, 48)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(25, 27)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 32
        Me.PictureBox1.TabStop = False
        '
        'NotifyIcon2
        '
        Me.NotifyIcon2.Icon = CType(resources.GetObject("NotifyIcon2.Icon"), System.Drawing.Icon)
        Me.NotifyIcon2.Text = "Go to Chattr"
        Me.NotifyIcon2.Visible = True
        '
        'Panel3
        '
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1074, 663)
        Me.Panel3.TabIndex = 33
        '
        'Form1
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CancelButton = Me.Button3
        Me.ClientSize = New System.Drawing.Size(1074, 663)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.F)
        Me.Controls.Add(Me.B)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Panel3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(5000, 5000)
        Me.MinimumSize = New System.Drawing.Size(50, 50)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Empire Open Source Web Browser - Version 1.5 Finalized Preview"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WordPressToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoogleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GmailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GooglePlusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoogleDriveDocsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoogleSearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YahooToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsLiveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OutlookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HotmailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SkyDriveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MsnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutEmpire10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreditsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileSupportTicketToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonThatDoesNothingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlogspotToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MySpaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SocialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FacebookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TwitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkedInToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeviantArtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents F As System.Windows.Forms.Button
    Friend WithEvents B As System.Windows.Forms.Button
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeliciousToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TumblrToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiggToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YouTubeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrivacyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideEverythingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WipeCookiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WipeCacheToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WipeEverythingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WipeHistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NinjaNotesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InternetOptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SourceCodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecommendedSitesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WikipediaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EHowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SourceforgeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EasterEggToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PageSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents UselessTimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindInPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BadIdeasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DevelopersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmpireBrowserDeveloperNetworkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileABugReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChattrToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotifyIcon2 As System.Windows.Forms.NotifyIcon
    Friend WithEvents DocumentationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents SearchBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents CrashReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents EmpireUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents EmpireCalendarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
