Imports System.Threading

' Drives the program's forms as a person would, one test at a time: the forms' events run while
' the test pumps the message queue.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public MustInherit Class UI
    Implements IDisposable

    Protected Sub New()
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
    End Sub

    ' Form1 as the program creates it: My.Forms' default instance, shown.
    Protected Function Open() As Empire15.Form1
        Dim browser = Empire15.My.Forms.Form1
        browser.Show()
        WaitFor(Function() browser.TextBox1.Text <> "about:Home")
        Return browser
    End Function

    Protected Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim limit = Date.Now.AddSeconds(20)
        While Not condition() AndAlso Date.Now < limit
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Assert.True(condition(), "timed out")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            open.Close()
        Next
        Application.DoEvents()
    End Sub
End Class
