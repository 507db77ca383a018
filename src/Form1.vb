Public Class Form1

    ''' <summary>
    ''' Form1 is the main form, so it hides instead of closing: closing it ends the program.
    ''' SelectOption and MyRecord show it again on their way back.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SelectOption.Show()
        SelectOption.BringToFront()
        Me.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MyRecord.Show()
        MyRecord.BringToFront()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Switches the saved theme between Blue and Black and repaints this form. The other screens
    ''' read the theme in their Load handlers, so those opened afterwards follow it.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If My.Settings.theme = "Black" Then
            My.Settings.theme = "Blue"
        Else
            My.Settings.theme = "Black"
        End If
        My.Settings.Save()
        Form1_Load(sender, e)
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Settings.theme = Nothing Then
            My.Settings.theme = "Blue"
            My.Settings.Save()
        ElseIf My.Settings.theme = "Blue" Then
            Me.BackColor = Color.MidnightBlue
            Panel1.BackColor = Color.RoyalBlue
            Button1.BackColor = Color.CornflowerBlue
            Button2.BackColor = Color.CornflowerBlue
            Button3.BackColor = Color.CornflowerBlue
        ElseIf My.Settings.theme = "Black" Then
            Me.BackColor = Color.Black
            Panel1.BackColor = Color.DimGray
            Button1.BackColor = Color.Gray
            Button2.BackColor = Color.Gray
            Button3.BackColor = Color.Gray
        End If
    End Sub
End Class
