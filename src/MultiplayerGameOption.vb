Public Class MultiplayerGameOption

    ''' <summary>
    ''' Player 1's correct count, kept once the first turn ends. Unset, the next turn is player 1's
    ''' and not yet over.
    ''' </summary>
    Dim Score1 As String

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        SelectOption.Show()
        SelectOption.BringToFront()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The form only hides: MultiplayerGameResult reads both names from it and closes it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            MsgBox("Please enter the names of both players!", MsgBoxStyle.Exclamation)
        Else
            Me.Hide()
            StartTurn(TextBox1.Text)
        End If
    End Sub

    ''' <summary>
    ''' Each turn is a new GameScreen at the Normal level, so its counts start at 0.
    ''' </summary>
    Private Sub StartTurn(ByVal Player As String)
        MsgBox(Player & ", it is your turn!", MsgBoxStyle.Information)
        GameScreen.Multiplayer = True
        GameScreen.StartGame(10)
    End Sub

    ''' <summary>
    ''' GameScreen calls this when a multiplayer turn is given up. After player 2's turn the result
    ''' opens; with equal counts its Label3 keeps "Match Tie".
    ''' </summary>
    Friend Sub TurnEnded(ByVal Correct As String)
        If Score1 = Nothing Then
            Score1 = Correct
            StartTurn(TextBox2.Text)
        Else
            MultiplayerGameResult.Label4.Text = TextBox1.Text & " : " & Score1
            MultiplayerGameResult.Label5.Text = TextBox2.Text & " : " & Correct
            If Val(Score1) > Val(Correct) Then MultiplayerGameResult.Label3.Text = TextBox1.Text
            If Val(Correct) > Val(Score1) Then MultiplayerGameResult.Label3.Text = TextBox2.Text
            MultiplayerGameResult.Show()
            MultiplayerGameResult.BringToFront()
        End If
    End Sub

    Private Sub MultiplayerGameOption_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Settings.theme = Nothing Then
            My.Settings.theme = "Blue"
            My.Settings.Save()
        ElseIf My.Settings.theme = "Blue" Then
            Me.BackColor = Color.MidnightBlue
            Panel1.BackColor = Color.RoyalBlue
            Button1.BackColor = Color.CornflowerBlue
        ElseIf My.Settings.theme = "Black" Then
            Me.BackColor = Color.Black
            Panel1.BackColor = Color.DimGray
            Button1.BackColor = Color.Gray
        End If
    End Sub

    Private Sub MultiplayerGameOption_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Escape acts like the Back arrow.
        If e.KeyCode = Keys.Escape Then
            PictureBox1_Click(sender, e)
        End If
    End Sub
End Class
