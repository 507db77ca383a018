''' <summary>
''' Presents a menu with three picture-box buttons that each close the form, and the closing handler
''' decides which form appears next. The Single and Multiplayer buttons set CloseReason just before
''' calling Close. FormClosing then reads that value to show GameType or MultiplayerGameOption. Any
''' other close returns to Form1. Load applies theme colours from settings, and hover handlers swap
''' button images.
''' </summary>
Public Class SelectOption
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' This is written only immediately before Close and read once in FormClosing. The handler
    ''' clears it after use, so a later close without a new value falls through to Form1.
    ''' </summary>
    Private CloseReason As String
    Private Sub SelectOption_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If CloseReason = "Single" Then
            CloseReason = Nothing
            GameType.Show()
            GameType.BringToFront()
        ElseIf CloseReason = "Multiplayer" Then
            CloseReason = Nothing
            MultiplayerGameOption.Show()
            MultiplayerGameOption.BringToFront()
        Else
            Form1.Show()
            Form1.BringToFront()
        End If
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        CloseReason = "Single"
        Me.Close()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        CloseReason = "Multiplayer"
        Me.Close()
    End Sub

    ''' <summary>
    ''' Hover swaps in the highlight image and drops the 3D border. MouseLeave must restore both,
    ''' but only once the pointer is outside: Mono raises MouseLeave when the border change
    ''' recreates the box's window, with the pointer still inside.
    ''' </summary>
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseHover
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox2.Image = My.Resources.Single_palyer_hover
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        ' MousePosition is in screen coordinates, so it is converted to the box's client
        ' coordinates before the bounds test.
        If PictureBox2.ClientRectangle.Contains(PictureBox2.PointToClient(MousePosition)) Then Exit Sub
        PictureBox2.BorderStyle = BorderStyle.Fixed3D
        PictureBox2.Image = My.Resources.Single_Player
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseHover
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox3.Image = My.Resources.Multiplayer_hover
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseLeave
        If PictureBox3.ClientRectangle.Contains(PictureBox3.PointToClient(MousePosition)) Then Exit Sub
        PictureBox3.BorderStyle = BorderStyle.Fixed3D
        PictureBox3.Image = My.Resources.Multiplayer
    End Sub

    Private Sub SelectOption_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A VB string compared with Nothing is true for an unset or empty value. On that first
        ' load the setting is only stored and no colours are applied, so the designer colours stay
        ' until the form loads again.
        If My.Settings.theme = Nothing Then
            My.Settings.theme = "Blue"
            My.Settings.Save()
        Else
            If My.Settings.theme = "Blue" Then
                Me.BackColor = Color.MidnightBlue
                Panel1.BackColor = Color.RoyalBlue
                PictureBox2.BackColor = Color.CornflowerBlue
                PictureBox3.BackColor = Color.CornflowerBlue
            ElseIf My.Settings.theme = "Black" Then
                Me.BackColor = Color.Black
                Panel1.BackColor = Color.DimGray
                PictureBox2.BackColor = Color.Gray
                PictureBox3.BackColor = Color.Gray
            End If
        End If
    End Sub

    Private Sub SelectOption_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' Escape reuses the plain close path, so CloseReason stays unset and Form1 is shown.
            PictureBox1_Click(sender, e)
        End If
    End Sub
End Class
