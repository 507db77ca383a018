''' <summary>
''' Registers a Beginner game that was given up after one correct answer, through Enter, an empty
''' name and Escape.
''' </summary>
Public Class GameRegisterTests
    Inherits FormsTest

    <Fact>
    Public Sub EnterRegistersTheGameAtTheEndOfRecordsAndOpensMyRecord()
        ' The entry's own leading newline has to separate it from this older text, which has no
        ' trailing newline.
        Settings.Records = "older entry"
        Dim Register = GiveUp()
        Register.TextBox1.Text = "Alice"
        Answer("OK")
        Press(Register, Keys.Return)
        Assert.True(Register.IsDisposed)
        Assert.True(Forms.MyRecord.Visible)
        Dim Lines = Split(Settings.Records, vbNewLine)
        ' The exact seven lines and a count of eight prove that the entry added nothing beyond its
        ' Time line.
        Assert.Equal({"older entry", New String("-"c, 64), "Single Player Game", "Alice", "Level : Beginner", "Correct Answer : 1", "Wrong Answer : 0"}, Lines.Take(7))
        Assert.StartsWith("Time : ", Lines(7))
        Assert.Equal(8, Lines.Length)
    End Sub

    <Fact>
    Public Sub AnEmptyNameRegistersNothing()
        Dim Register = GiveUp()
        ' Dispose asserts that no queued answer is left, so this also proves the empty-name
        ' warning was shown.
        Answer("OK")
        Register.Button2.PerformClick()
        Assert.True(Register.Visible)
        Assert.Equal("", Settings.Records)
    End Sub

    <Fact>
    Public Sub EscRegistersNothingAndOpensGameType()
        Dim Register = GiveUp()
        Register.TextBox1.Text = "Alice"
        Press(Register, Keys.Escape)
        Assert.True(Register.IsDisposed)
        Assert.True(Forms.GameType.Visible)
        Assert.Equal("", Settings.Records)
    End Sub
End Class
