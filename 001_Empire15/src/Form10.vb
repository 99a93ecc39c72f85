''' <summary>
''' Edits two saved settings. Load puts DefaultURL in TextBox1 and selects the engine whose prefix
''' equals Search; if Search matches no Engines entry, IndexOf gives -1 and nothing is selected.
''' Button1 writes both back and closes. With no selection, Search keeps its old value.
''' </summary>
Public Class Form10
    ' The prefixes of the four engines that Form1 knows, in the order of ComboBox1's items.
    Dim Engines() As String = {"http://www.bing.com/search?q=", "http://www.google.com/search?as_q=", "http://www.youtube.com/results?search_query=", "http://search.yahoo.com/search;_ylt=AmOyiOv9inR66QBNy6Txv_KbvZx4?p="}

    Private Sub Form10_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = My.Settings.DefaultURL
        ComboBox1.SelectedIndex = Array.IndexOf(Engines, My.Settings.Search)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        My.Settings.DefaultURL = TextBox1.Text
        If ComboBox1.SelectedIndex >= 0 Then
            My.Settings.Search = Engines(ComboBox1.SelectedIndex)
        End If
        Me.Close()
    End Sub
End Class
