''' <summary>
''' Checks that MyRecord shows Records as it is stored, and that Escape returns to Form1.
''' </summary>
Public Class MyRecordTests
    Inherits FormsTest

    <Fact>
    Public Sub MyRecordShowsEveryEntryOfRecords()
        Settings.Records = vbNewLine & "---" & vbNewLine & "first entry" & vbNewLine & "---" & vbNewLine & "second entry"
        Forms.Form1.Show()
        Forms.Form1.Button2.PerformClick()
        Assert.False(Forms.Form1.Visible)
        ' The text box must show Records verbatim, leading newline included.
        Assert.Equal(Settings.Records, Forms.MyRecord.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub EscBringsForm1Back()
        Forms.Form1.Show()
        Forms.Form1.Button2.PerformClick()
        Dim History = Forms.MyRecord
        Press(History, Keys.Escape)
        Assert.True(History.IsDisposed)
        Assert.True(Forms.Form1.Visible)
    End Sub
End Class
