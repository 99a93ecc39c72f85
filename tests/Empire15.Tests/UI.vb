Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives the program's windows as a person would, one test at a time: their events run while the
' test pumps the message queue, as Application.Run does in the program.
Public MustInherit Class UI
    Implements IDisposable

    Protected Sub New()
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        Empire15.My.Settings.Reset()
        Server.Start()
    End Sub

    ' Form1 as the program creates it: My.Forms' default instance, shown, its home page loaded.
    Protected Shared Function Open() As Empire15.Form1
        Dim browser = Empire15.My.Forms.Form1
        browser.Show()
        WaitFor(Function() browser.TextBox1.Text = "http://home.example/")
        Return browser
    End Function

    Protected Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim limit = Date.Now.AddSeconds(20)
        While Not condition() AndAlso Date.Now < limit
            Pump(10)
        End While
        Assert.True(condition(), "timed out")
    End Sub

    Protected Shared Sub Pump(milliseconds As Integer)
        Dim limit = Date.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Thread.Sleep(5)
        Loop While Date.Now < limit
    End Sub

    ' Types an address, presses Go and waits until the page has loaded.
    Protected Shared Sub Visit(browser As Empire15.Form1, address As String)
        browser.TextBox1.Text = address
        browser.Button1.PerformClick()
        WaitFor(Function() browser.WebBrowser1.Url IsNot Nothing AndAlso browser.WebBrowser1.Url.ToString() = address)
    End Sub

    ' Raises a control's event as the mouse or keyboard would, for instance "OnClick".
    Protected Shared Sub Raise(target As Control, method As String, e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ' Presses a key combination on a window, as the keyboard would, for the menus' shortcuts.
    Protected Shared Sub Shortcut(window As Form, keys As Keys)
        GetType(Form).GetMethod("ProcessCmdKey", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(window, {Message.Create(window.Handle, &H100, CType(keys, IntPtr), IntPtr.Zero), keys})
    End Sub

    ' Runs action while the modal windows that it opens are answered in turn; returns their titles.
    Protected Shared Function Answering(action As Action, ParamArray answers() As Action(Of Form)) As List(Of String)
        Dim answered As New List(Of Form)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not answered.Contains(f))
                                   If dialog Is Nothing OrElse answered.Count = answers.Length Then Return
                                   answered.Add(dialog)
                                   answers(answered.Count - 1)(dialog)
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return answered.Select(Function(f) f.Text).ToList()
    End Function

    Protected Shared Function Press(button As String) As Action(Of Form)
        Return Sub(dialog) dialog.Controls.OfType(Of Button).First(Function(b) b.Text = button).PerformClick()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each window In Application.OpenForms.Cast(Of Form).ToList()
            window.Close()
        Next
        Pump(50)
    End Sub
End Class

' A web server on this machine's port 80, where Form1 asks for a site's icon: /favicon.ico
' answers an icon, any other path a page titled with that path.
Friend Class Server
    Private Shared listener As HttpListener

    Public Shared Sub Start()
        If listener IsNot Nothing Then Return
        listener = New HttpListener()
        listener.Prefixes.Add("http://localhost:80/")
        listener.Prefixes.Add("http://127.0.0.1:80/")
        listener.Start()
        Dim icon As New MemoryStream()
        Call New Bitmap(16, 16).Save(icon, Imaging.ImageFormat.Png)
        Call New Thread(Sub()
                            Do
                                Dim context = listener.GetContext()
                                Dim path = context.Request.Url.AbsolutePath
                                Dim body = If(path = "/favicon.ico", icon.ToArray(), System.Text.Encoding.UTF8.GetBytes("<html><head><title>" & path & "</title></head><body>" & path & "</body></html>"))
                                context.Response.ContentLength64 = body.Length
                                context.Response.OutputStream.Write(body, 0, body.Length)
                                context.Response.Close()
                            Loop
                        End Sub) With {.IsBackground = True}.Start()
    End Sub
End Class
