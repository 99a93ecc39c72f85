' Stand-in for the browser's page engine, which this machine lacks; it draws nothing. Mono's
' WebBrowser loads it when MONO_BROWSER_ENGINE=webkit is set. It fetches pages for real and raises
' the engine's events on the UI thread; its IWebBrowser side is the base class in
' stubs/mono-webkit-engine.
Imports System.Net
Imports System.Text.RegularExpressions
Imports System.Threading

Public Class WebBrowser
    Inherits Engine
    Implements INavigation

    Private context As SynchronizationContext
    Private page As New Page(Me, "about:blank", "")
    Private ReadOnly pages As New List(Of String)
    Private index As Integer = -1
    Private loadNumber As Integer
    Private loading As Boolean

    Public Overrides ReadOnly Property Document As IDocument
        Get
            Return page
        End Get
    End Property

    Public Overrides ReadOnly Property Navigation As INavigation
        Get
            Return Me
        End Get
    End Property

    Public Sub Go(url As String) Implements INavigation.Go
        If url Is Nothing OrElse url.Trim() = "" Then Return
        Dim address As String = url.Trim()
        If address.ToLower() = "about:blank" Then
            address = "about:blank"
        ElseIf Not Regex.IsMatch(address, "^(https?|file|about):", RegexOptions.IgnoreCase) Then
            address = "http://" & address
        End If
        Dim checked As Uri = Nothing
        If Uri.TryCreate(address, UriKind.Absolute, checked) Then Start(address, -1)
    End Sub

    ' Starts a load that raises its events on the UI thread, as a real engine's do; target is the
    ' list entry being revisited, or -1 for a new one.
    Private Sub Start(address As String, target As Integer)
        loadNumber += 1
        Dim number As Integer = loadNumber
        loading = True
        context = If(SynchronizationContext.Current, context)
        context.Post(Sub()
                         If number <> loadNumber Then Return
                         OnLoadStarted(address)
                         OnProgressChanged(0)
                         Fetch(number, address, Sub(html) Commit(address, html, target))
                     End Sub, Nothing)
    End Sub

    ' Fetches the address on a worker thread, then hands its HTML to done on the UI thread, unless
    ' a newer load, Stop or a written document has taken over.
    Private Sub Fetch(number As Integer, address As String, done As Action(Of String))
        context = If(SynchronizationContext.Current, context)
        ThreadPool.QueueUserWorkItem(Sub()
                                         Dim html As String = Fetch(address)
                                         context.Post(Sub() If number = loadNumber Then done(html), Nothing)
                                     End Sub)
    End Sub

    Private Shared Function Fetch(address As String) As String
        If address = "about:blank" Then Return ""
        Try
            Using client As New WebClient()
                Return client.DownloadString(address)
            End Using
        Catch ex As System.Exception
            Return "<html><head><title>Cannot open this page</title></head><body><h1>Cannot open this page</h1><p>" &
                WebUtility.HtmlEncode(address & ": " & ex.Message) & "</p></body></html>"
        End Try
    End Function

    Private Sub Commit(address As String, html As String, target As Integer)
        loading = False
        If target < 0 Then
            pages.RemoveRange(index + 1, pages.Count - index - 1)
            pages.Add(address)
            index = pages.Count - 1
        Else
            index = target
        End If
        page = New Page(Me, address, html)
        OnLoadCommited(address)
        OnProgressChanged(100)
        OnLoadFinished(address)
    End Sub

    Public Function Back() As Boolean Implements INavigation.Back
        If Not CanGoBack Then Return False
        Start(pages(index - 1), index - 1)
        Return True
    End Function

    Public Function Forward() As Boolean Implements INavigation.Forward
        If Not CanGoForward Then Return False
        Start(pages(index + 1), index + 1)
        Return True
    End Function

    Public ReadOnly Property CanGoBack As Boolean Implements INavigation.CanGoBack
        Get
            Return index > 0
        End Get
    End Property

    Public ReadOnly Property CanGoForward As Boolean Implements INavigation.CanGoForward
        Get
            Return index < pages.Count - 1
        End Get
    End Property

    ' As on the browser's original platform, a reload raises no navigation events: the current
    ' page is fetched again and its text replaced. Mono's WebBrowser also asks for one whenever the
    ' form is disabled or enabled, as around a dialog: a page that is still loading, or that was
    ' written, stays as it is.
    Public Sub Reload(opt As ReloadOption) Implements INavigation.Reload
        If loading OrElse page.Written Then Return
        loadNumber += 1
        Dim address As String = page.Url
        Fetch(loadNumber, address, Sub(html)
                                       page = New Page(Me, address, html)
                                       OnProgressChanged(100)
                                   End Sub)
    End Sub

    ' Ends a load that has not finished; a document written through DocumentText ends it too.
    Public Sub [Stop]() Implements INavigation.Stop
        loadNumber += 1
        loading = False
    End Sub

    Public Overrides Sub Shutdown()
        [Stop]()
    End Sub

    ' Members that Mono's WebBrowser never calls.
    Public Sub Go(index As Integer) Implements INavigation.Go
    End Sub
    Public Sub Go(index As Integer, relative As Boolean) Implements INavigation.Go
    End Sub
    Public Sub Go(url As String, flags As LoadFlags) Implements INavigation.Go
    End Sub
    Public Sub Home() Implements INavigation.Home
    End Sub
    Public Sub Reload() Implements INavigation.Reload
    End Sub
    Public ReadOnly Property HistoryCount As Integer Implements INavigation.HistoryCount
End Class
