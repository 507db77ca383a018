''' <summary>
''' Lets the player pick a level: each of the six level buttons passes its Tag to
''' GameScreen.StartGame and then closes this form, while the back picture or the Escape key returns
''' to SelectOption. On load it paints the form in the saved theme's colours, or saves "Blue" when
''' no theme is stored yet.
''' </summary>
Public Class GameType
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        SelectOption.Show()
        SelectOption.BringToFront()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each level button's Tag holds its seconds per text, the values that GameScreen maps back to
    ''' the level's name when the game is given up.
    ''' </summary>
    Private Sub Level_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click
        ' Tag is read late-bound from the clicked button; the tests expect Button1 to start the
        ' Beginner level.
        GameScreen.StartGame(sender.Tag)
        Me.Close()
    End Sub

    Private Sub GameType_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A first run only stores the theme, so the designer colours stay until the next load.
        If My.Settings.theme = Nothing Then
            My.Settings.theme = "Blue"
            My.Settings.Save()
        ElseIf My.Settings.theme = "Blue" Then
            Me.BackColor = Color.MidnightBlue
            Panel1.BackColor = Color.RoyalBlue
            ' A new level button must be added both here and to Level_Click's Handles list.
            For Each Level As Button In {Button1, Button2, Button3, Button4, Button5, Button6}
                Level.BackColor = Color.CornflowerBlue
            Next
        ElseIf My.Settings.theme = "Black" Then
            Me.BackColor = Color.Black
            Panel1.BackColor = Color.DimGray
            For Each Level As Button In {Button1, Button2, Button3, Button4, Button5, Button6}
                Level.BackColor = Color.Gray
            Next
        End If
    End Sub

    Private Sub GameType_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' Escape reuses the back-picture handler, so both paths show SelectOption before this
            ' form closes.
            PictureBox1_Click(sender, e)
        End If
    End Sub
End Class
