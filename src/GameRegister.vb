''' <summary>
''' Takes the result of a finished single-player game, already shown in its labels, asks for a name
''' and appends one formatted entry to the saved Records text before handing over to MyRecord.
''' Pressing Enter in the name box runs the same registration as the button. Escape runs Back, which
''' closes the form without saving and reopens GameType. The Load handler paints the form with the
''' saved theme, or stores Blue when no theme is saved yet.
''' </summary>
Public Class GameRegister

    ''' <summary>
    ''' The single-player twin of MultiplayerGameResult.Button2_Click: the entry is appended to
    ''' Records after a dashed separator line, and nothing is registered without a name.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If TextBox1.Text = "" Then
            MsgBox("Please enter your name!", MsgBoxStyle.Exclamation)
            TextBox1.Focus()
        Else
            ' With Records "older entry", a Beginner result and the name Alice, this adds the
            ' lines: 64 dashes, "Single Player Game", "Alice", "Level : Beginner", "Correct Answer
            ' : 1", "Wrong Answer : 0" and "Time : " plus the clock; the leading newline keeps
            ' "older entry" on its own line.
            My.Settings.Records = My.Settings.Records & vbNewLine & "----------------------------------------------------------------" & vbNewLine & "Single Player Game" & vbNewLine & TextBox1.Text & vbNewLine & Label3.Text & " " & Label7.Text & vbNewLine & Label4.Text & " " & Label8.Text & vbNewLine & Label5.Text & " " & Label9.Text & vbNewLine & "Time : " & My.Computer.Clock.LocalTime
            My.Settings.Save()
            Me.Close()
            MyRecord.Show()
            MyRecord.BringToFront()
            MsgBox("Record Registered!", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Back registers nothing and opens GameType for a new game.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.Close()
        GameType.Show()
        GameType.BringToFront()
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Return Then
            ' Keeps the Return key from also reaching the text box as a key press once the entry
            ' is handled here.
            e.SuppressKeyPress = True
            Button2_Click(sender, e)
        ElseIf e.KeyCode = Keys.Escape Then
            PictureBox1_Click(sender, e)
        End If
    End Sub

    Private Sub GameRegister_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Comparing a String with Nothing in VB also matches an empty string, so an empty theme
        ' setting is reset to Blue.
        If My.Settings.theme = Nothing Then
            My.Settings.theme = "Blue"
            My.Settings.Save()
        ElseIf My.Settings.theme = "Blue" Then
            Me.BackColor = Color.MidnightBlue
            Me.Panel1.BackColor = Color.RoyalBlue
            Me.Button2.BackColor = Color.CornflowerBlue
        ElseIf My.Settings.theme = "Black" Then
            Me.BackColor = Color.Black
            Me.Panel1.BackColor = Color.DimGray
            Me.Button2.BackColor = Color.Gray
        End If
    End Sub
End Class
