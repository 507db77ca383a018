''' <summary>
''' Drives GameScreen through GameType. The tests cover the seconds each level button starts with, a
''' correct answer typed, F1 and F2, the countdown reaching zero, the achievement unlocked by the
''' eighth correct Beginner answer, and giving up with No and Yes. Each message box is answered in
''' advance with Answer, and Pump lets the timers run.
''' </summary>
Public Class GameTypeTests
    Inherits FormsTest

    ''' <summary>
    ''' Button1 is the Beginner level with 16 seconds per text, and Button6 has 4 seconds.
    ''' </summary>
    <Theory>
    <InlineData("Button1", 16)>
    <InlineData("Button6", 4)>
    Public Sub ALevelButtonStartsGameScreenWithItsSeconds(Level As String, Seconds As Integer)
        Dim Levels = Forms.GameType
        Levels.Show()
        CType(Levels.Controls(Level), Button).PerformClick()
        Dim Game = Forms.GameScreen
        Assert.True(Levels.IsDisposed)
        Assert.True(Game.Visible)
        Assert.Equal(CStr(Seconds), Game.Label3.Text)
        Assert.Equal(CStr(Seconds), Game.Label6.Text)
        Assert.Equal(Seconds, Game.ProgressBar1.Maximum)
        ' After 1.1 seconds the countdown has dropped by exactly one, for example from 16 to 15.
        Pump(1100)
        Assert.Equal(Seconds - 1, Game.ProgressBar1.Value)
        Assert.Equal(CStr(Seconds - 1), Game.Label6.Text)
    End Sub

    <Fact>
    Public Sub TypingTheShownTextCountsACorrectAnswerAndBringsANewText()
        Dim Game = Beginner()
        TypeShownText(Game)
        Assert.Equal("1", Game.Label8.Text)
        Assert.Equal("0", Game.Label10.Text)
        Assert.Equal("", Game.RichTextBox2.Text)
        Assert.False(IsNumeric(Game.RichTextBox1.Text))
    End Sub

    <Fact>
    Public Sub F1CountsAWrongAnswerAndF2ClearsTheInputAndRestartsTheClock()
        Dim Game = Beginner()
        Game.RichTextBox2.Text = "not the shown text"
        Answer("OK")
        Press(Game, Keys.F1)
        Assert.Equal("1", Game.Label10.Text)
        Assert.Equal("0", Game.Label8.Text)
        Assert.Equal("", Game.RichTextBox2.Text)
        Game.RichTextBox2.Text = "typo"
        Pump(1100)
        Press(Game, Keys.F2)
        Assert.Equal("", Game.RichTextBox2.Text)
        ' F2 puts the clock back to the level's full 16 seconds, even after a tick has already
        ' taken one off.
        Assert.Equal("16", Game.Label6.Text)
        Assert.Equal(16, Game.ProgressBar1.Value)
    End Sub

    <Fact>
    Public Sub TheCountdownReachingZeroJudgesTheAnswer()
        Dim Game = Beginner()
        ' With one second left, the next tick reaches zero. The empty input is then counted as a
        ' wrong answer and the clock starts again at 16.
        Game.Label6.Text = "1"
        Answer("OK")
        Pump(1500)
        Assert.Equal("1", Game.Label10.Text)
        Assert.Equal("16", Game.Label6.Text)
    End Sub

    <Fact>
    Public Sub TheEighthCorrectAnswerAtBeginnerUnlocksIJustWantToTryOnce()
        Dim Game = Beginner()
        For Correct = 1 To 8
            TypeShownText(Game)
        Next
        ' Gives the message box answerer time to dismiss the last correct-answer message.
        Pump(100)
        Assert.Equal("Pass", Settings.ach1)
        Assert.True(Game.Panel3.Visible)
        ' Records was empty, so the achievement entry begins with a newline and the dashed line.
        Assert.StartsWith(vbNewLine & New String("-"c, 64) & vbNewLine & "'I just want to try' achieved" & vbNewLine & "Time : ", Settings.Records)
        Pump(3200)
        Assert.False(Game.Panel3.Visible)
        ' Splitting on "achieved" into two parts means exactly one achievement entry, which the
        ' later ticks did not repeat.
        Assert.Equal(2, Split(Settings.Records, "achieved").Length)
    End Sub

    <Fact>
    Public Sub GiveupNoResumesTheGameAndYesOpensGameRegisterWithTheResult()
        Dim Game = Beginner()
        TypeShownText(Game)
        Answer("OK")
        Press(Game, Keys.F1)
        Answer("No")
        Press(Game, Keys.Escape)
        Assert.True(Game.Visible)
        ' Answering No leaves the countdown running, so the game goes on where it stopped.
        Assert.True(Game.TimeElapsed.Enabled)
        Answer("Yes")
        Press(Game, Keys.Escape)
        Assert.True(Game.IsDisposed)
        Assert.True(Forms.GameRegister.Visible)
        Assert.Equal("Beginner", Forms.GameRegister.Label7.Text)
        Assert.Equal("1", Forms.GameRegister.Label8.Text)
        Assert.Equal("1", Forms.GameRegister.Label9.Text)
    End Sub
End Class
