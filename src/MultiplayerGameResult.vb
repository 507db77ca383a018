Public Class MultiplayerGameResult

    Dim CloseReason As String 'VARIABLE DECLARATION
    Private Sub MultiplayerGameResult_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing 'EVENT HANDLER FOR WHEN GAME RESULT PAGE IS CLOSED, DIFFERENT ACTION WILL BE TAKEN BASED ON ASSOCIATED CLOSE REASON
        ' CloseReason stays empty when the form closes any other way, so only the setup form is
        ' closed.
        If CloseReason = "OK" Then
            MultiplayerGameOption.Close()
            MyRecord.Show()
            MyRecord.BringToFront()
        ElseIf CloseReason = "Back" Then
            MultiplayerGameOption.Close()
            MultiplayerGameOption.Show()
            MultiplayerGameOption.BringToFront()
        Else
            MultiplayerGameOption.Close()
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click 'AFTER RESULT IS REGISTERED IN USER MY.APPLICATION.SETTING.RECORD WILL BE APPENDED BY THE RESULT AS WELL AS VARIOUS DETAILS
        ' Must run before Me.Close, because closing also closes MultiplayerGameOption, whose
        ' TextBox1 and TextBox2 names are read here. Each entry starts with a dashed separator
        ' line and is only ever appended.
        My.Settings.Records = My.Settings.Records & vbNewLine & "----------------------------------------------------------------" & vbNewLine & "Multiplayer Game" & vbNewLine & MultiplayerGameOption.TextBox1.Text & " vs " & MultiplayerGameOption.TextBox2.Text & vbNewLine & "Who won : " & Label3.Text & vbNewLine & Label4.Text & vbNewLine & Label5.Text & vbNewLine & "Time : " & My.Computer.Clock.LocalTime
        My.Settings.Save() 'SAVE SETTINGS
        ' Set before Close, since FormClosing reads it to open MyRecord.
        CloseReason = "OK"
        Me.Close() 'CLOSE FORM
        MsgBox("Record Registered!", MsgBoxStyle.Information) 'SHOW CONFIRMATION MSGBOX
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click 'EVENT HANDLER FOR BACK BUTTON
        CloseReason = "Back"
        Me.Close()
    End Sub

    Private Sub MultiplayerGameResult_Load(sender As Object, e As EventArgs) Handles MyBase.Load 'LOAD EVENT HANDLER
        ' The designer colours are already the Blue ones, so this branch changes no colours, and
        ' an unknown theme name also keeps them.
        If My.Settings.theme = Nothing Then 'IF POSSIBLE PROBLEM, BLUE IS DEFAULT THEME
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

    Private Sub MultiplayerGameResult_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown 'EVENT HANDLER FOR KEY DOWN EVENTS
        If e.KeyCode = Keys.Escape Then
            PictureBox1_Click(sender, e)
        ElseIf e.KeyCode = Keys.Return Then
            Button2_Click(sender, e)
        End If
    End Sub
End Class
