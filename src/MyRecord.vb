''' <summary>
''' Shows the whole saved Records history in a text box, coloured by the saved theme. Back or Escape
''' closes this form and shows Form1 again.
''' </summary>
Public Class MyRecord

    ''' <summary>
    ''' Records holds the whole history as one text, each entry appended after the last.
    ''' </summary>
    Private Sub MyRecord_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This is read only when the form loads, so an entry saved while it is open appears only
        ' after it is reopened.
        TextBox1.Text = My.Settings.Records
        If My.Settings.theme = Nothing Then
            My.Settings.theme = "Blue"
            My.Settings.Save()
        ElseIf My.Settings.theme = "Blue" Then
            Me.BackColor = Color.MidnightBlue
            Panel1.BackColor = Color.RoyalBlue
            TextBox1.BackColor = Color.SteelBlue
        ElseIf My.Settings.theme = "Black" Then
            Me.BackColor = Color.Black
            Panel1.BackColor = Color.DimGray
            TextBox1.BackColor = Color.Gray
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Closing rather than hiding disposes this instance, so the next access loads a fresh one
        ' with the current Records.
        Me.Close()
        Form1.Show()
        Form1.BringToFront()
    End Sub

    Private Sub MyRecord_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Escape acts like the Back arrow.
        If e.KeyCode = Keys.Escape Then
            PictureBox1_Click(sender, e)
        End If
    End Sub
End Class
