''' <summary>
''' A small dodging game: six picture boxes jump to a random spot inside the client area whenever
''' the pointer enters them, so they are hard to click. Clicking PictureBox1 shows a win message and
''' closes the form, while clicking any other box only hides it. Alt+W forces a win and Alt+Q shows
''' a loss message. Button1 closes the form and then shows a hint.
''' </summary>
Public Class Form5
    ''' <summary>
    ''' One Random instance, created with the form, is shared by all six MouseEnter handlers, so
    ''' every jump draws from the same sequence.
    ''' </summary>
    Dim Rnd As New Random


    Private Sub PictureBox1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox1.MouseEnter
        ' The vertical limit reduces to ClientSize.Height minus the box height. For example, with
        ' a form height of 400, a client height of 361 and a box height of 50, the limit is 400 -
        ' (50 + 39) = 311. Because the upper bound of Next is exclusive, the box always stays
        ' fully inside the client area. The client area must be at least as large as the box.
        PictureBox1.Location = New Point(Rnd.Next(0, Me.ClientSize.Width - PictureBox1.Width), Rnd.Next(0, (Me.Height - (PictureBox1.Height + (Me.Height - Me.ClientSize.Height)))))
    End Sub

    Private Sub PictureBox2_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox2.MouseEnter
        ' This is the same placement rule as PictureBox1, applied to this box's own size.
        PictureBox2.Location = New Point(Rnd.Next(0, Me.ClientSize.Width - PictureBox2.Width), Rnd.Next(0, (Me.Height - (PictureBox2.Height + (Me.Height - Me.ClientSize.Height)))))
    End Sub

    Private Sub PictureBox3_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox3.MouseEnter
        PictureBox3.Location = New Point(Rnd.Next(0, Me.ClientSize.Width - PictureBox3.Width), Rnd.Next(0, (Me.Height - (PictureBox3.Height + (Me.Height - Me.ClientSize.Height)))))
    End Sub

    Private Sub PictureBox4_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox4.MouseEnter
        PictureBox4.Location = New Point(Rnd.Next(0, Me.ClientSize.Width - PictureBox4.Width), Rnd.Next(0, (Me.Height - (PictureBox4.Height + (Me.Height - Me.ClientSize.Height)))))
    End Sub

    Private Sub PictureBox5_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox5.MouseEnter
        PictureBox5.Location = New Point(Rnd.Next(0, Me.ClientSize.Width - PictureBox5.Width), Rnd.Next(0, (Me.Height - (PictureBox5.Height + (Me.Height - Me.ClientSize.Height)))))
    End Sub

    Private Sub PictureBox6_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox6.MouseEnter
        PictureBox6.Location = New Point(Rnd.Next(0, Me.ClientSize.Width - PictureBox6.Width), Rnd.Next(0, (Me.Height - (PictureBox6.Height + (Me.Height - Me.ClientSize.Height)))))
    End Sub

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Randomize()
        Me.Text = "Easter Egg Game - Ad Hunter"
        ' KeyPreview sends keystrokes to the form's KeyDown even while a child control has focus.
        ' Without it, the Alt shortcuts below would not fire.
        KeyPreview = True
    End Sub

    Private Sub Form5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Comparing the key name means Shift makes no difference to this check, and Alt+W hides
        ' every box before the win message appears.
        If e.Alt And e.KeyCode.ToString = "W" Then
            PictureBox1.Visible = False
            PictureBox2.Visible = False
            PictureBox3.Visible = False
            PictureBox4.Visible = False
            PictureBox6.Visible = False
            PictureBox5.Visible = False
            ' MsgBox is modal, so the form closes only after OK is pressed.
            MsgBox("Thanks for playing! Click OK to close!", , "You win!")
            Me.Close()
        End If
        If e.Alt And e.KeyCode.ToString = "Q" Then
            MsgBox("Cheaters never prosper (unless you know the REAL cheat combination)!", , "You lose!")
            Me.Close()
        End If
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Only this box ends the game. Clicking any of the other five just hides it.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        PictureBox1.Visible = False
        MsgBox("Thanks for playing! Click OK to close!", , "You win!")
        Me.Close()
    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        PictureBox6.Visible = False
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        PictureBox2.Visible = False
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        PictureBox5.Visible = False
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        PictureBox3.Visible = False
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        PictureBox4.Visible = False
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The form is closed before the hint box is shown, so the hint appears on its own.
        Me.Close()
        MsgBox("This game is supposed to be very very hard!" & vbCrLf & "To force a win, try Alt + W (cheating!)", , "Don't feel bad!")
    End Sub
End Class
