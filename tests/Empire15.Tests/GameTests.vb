''' <summary>
''' Exercises the Ad Hunter game, a Form5 that Play opens from Form1's menu. Its six pictures jump
''' away from the mouse, and clicking PictureBox2 through PictureBox6 hides them. Clicking
''' PictureBox1, Alt+W, Alt+Q and the give-up button each end the game with one message box, after
''' which the game window is disposed.
''' </summary>
Public Class GameTests
    Inherits UI

    ' The Ad Hunter game, as More > Easter Egg opens it.
    Private Shared Function Play() As Empire15.Form5
        Empire15.My.Forms.Form1.EasterEggToolStripMenuItem.PerformClick()
        ' Single requires exactly one Form5 to be open, so each earlier game must already be
        ' closed.
        Return Application.OpenForms.OfType(Of Empire15.Form5).Single()
    End Function

    <Fact>
    Public Sub APictureThatTheMouseEntersMovesAndStaysInsideTheWindow()
        Open()
        Dim game = Play()
        ' PictureBox1 is checked too, although in the next test clicking it wins rather than hides
        ' it.
        For Each picture In {game.PictureBox1, game.PictureBox2, game.PictureBox3, game.PictureBox4, game.PictureBox5, game.PictureBox6}
            Dim places As New HashSet(Of Point)
            For tries = 1 To 20
                Raise(picture, "OnMouseEnter", EventArgs.Empty)
                places.Add(picture.Location)
                ' After every jump the picture must lie wholly inside the client area: left from 0
                ' to the width minus the picture's width, and top likewise.
                Assert.InRange(picture.Left, 0, game.ClientSize.Width - picture.Width)
                Assert.InRange(picture.Top, 0, game.ClientSize.Height - picture.Height)
            Next
            ' Twenty entries giving more than one distinct place proves the picture actually
            ' moves.
            Assert.True(places.Count > 1)
        Next
    End Sub

    <Fact>
    Public Sub ClickingAnAdHidesItAndClickingTheFlashAdWins()
        Open()
        Dim game = Play()
        For Each picture In {game.PictureBox2, game.PictureBox3, game.PictureBox4, game.PictureBox5, game.PictureBox6}
            Raise(picture, "OnClick", EventArgs.Empty)
            Assert.False(picture.Visible)
        Next
        Assert.Equal({"You win!"}, Answering(Sub() Raise(game.PictureBox1, "OnClick", EventArgs.Empty), Press("OK")))
        Assert.True(game.IsDisposed)
    End Sub

    <Fact>
    Public Sub AltWWinsAltQLosesAndGiveUpCloses()
        Open()
        Dim game = Play()
        Assert.Equal({"You win!"}, Answering(Sub() Raise(game, "OnKeyDown", New KeyEventArgs(Keys.Alt Or Keys.W)), Press("OK")))
        Assert.True(game.IsDisposed)
        ' Play opens a new game each time, since the disposed one has left OpenForms.
        game = Play()
        Assert.Equal({"You lose!"}, Answering(Sub() Raise(game, "OnKeyDown", New KeyEventArgs(Keys.Alt Or Keys.Q)), Press("OK")))
        Assert.True(game.IsDisposed)
        game = Play()
        Assert.Equal({"Don't feel bad!"}, Answering(AddressOf game.Button1.PerformClick, Press("OK")))
        Assert.True(game.IsDisposed)
    End Sub
End Class
