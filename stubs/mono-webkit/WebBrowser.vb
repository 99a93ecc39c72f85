' Stand-in for the browser's page engine, which this machine lacks; it draws nothing. Mono's
' WebBrowser loads it when MONO_BROWSER_ENGINE=webkit is set. It fetches pages for real and raises
' the engine's events on the UI thread; its IWebBrowser side is the base class in
' stubs/mono-webkit-engine.
Imports System.Collections.Generic
Imports System.Net
Imports System.Text.RegularExpressions
Imports System.Threading

Public Class WebBrowser
    Inherits Engine
    Implements INavigation

    Private context As SynchronizationContext
    Private page As New Page("about:blank", "")
    Private ReadOnly pages As New List(Of String)
    Private index As Integer = -1
    Private loadNumber As Integer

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

    ' Loads the address on a worker thread; the events follow on the UI thread unless a newer
    ' load or Stop has taken over. target is the list entry being revisited, or -1 for a new one.
    Private Sub Start(address As String, target As Integer)
        loadNumber += 1
        Dim number As Integer = loadNumber
        context = If(SynchronizationContext.Current, context)
        context.Post(Sub()
                         If number <> loadNumber Then Return
                         OnLoadStarted(address)
                         OnProgressChanged(0)
                         ThreadPool.QueueUserWorkItem(Sub() context.Post(Sub() Commit(number, address, Fetch(address), target), Nothing))
                     End Sub, Nothing)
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

    Private Sub Commit(number As Integer, address As String, html As String, target As Integer)
        If number <> loadNumber Then Return
        If target < 0 Then
            pages.RemoveRange(index + 1, pages.Count - index - 1)
            pages.Add(address)
            index = pages.Count - 1
        Else
            index = target
        End If
        page = New Page(address, html)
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

    Public Sub Reload(opt As ReloadOption) Implements INavigation.Reload
        If index >= 0 Then Start(pages(index), index)
    End Sub

    Public Sub [Stop]() Implements INavigation.Stop
        loadNumber += 1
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
