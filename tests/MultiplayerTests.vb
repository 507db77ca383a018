''' <summary>
''' Plays both multiplayer turns through MultiplayerGameOption and GameScreen. It then checks the
''' winner shown by MultiplayerGameResult, the refusal to start with a missing name, and that Enter
''' registers one entry while Escape registers none. Play queues every message box in the order the
''' turns raise them: the turn announcements, each correct answer and the give-up question.
''' </summary>
Public Class MultiplayerTests
    Inherits FormsTest

    ''' <summary>
    ''' Ann and Bob take their turns, each answering so many texts correctly before giving up.
    ''' </summary>
    Private Function Play(ParamArray Correct As Integer()) As MultiplayerGameResult
        Dim Setup = Forms.MultiplayerGameOption
        Setup.Show()
        Setup.TextBox1.Text = "Ann"
        Setup.TextBox2.Text = "Bob"
        ' The first OK dismisses the message announcing Ann's turn.
        Answer("OK")
        Setup.Button1.PerformClick()
        For Turn = 0 To 1
            Dim Game = Forms.GameScreen
            ' Each turn runs at 10 seconds per text with its correct count starting at 0.
            Assert.Equal("10", Game.Label3.Text)
            Assert.Equal("0", Game.Label8.Text)
            For Answered = 1 To Correct(Turn)
                TypeShownText(Game)
            Next
            Answer("Yes")
            ' Only the end of Ann's turn is followed by another message, the one announcing Bob's
            ' turn.
            If Turn = 0 Then Answer("OK")
            Press(Game, Keys.Escape)
        Next
        Return Forms.MultiplayerGameResult
    End Function

    <Theory>
    <InlineData(1, 0, "Ann")>
    <InlineData(0, 1, "Bob")>
    <InlineData(0, 0, "Match Tie")>
    Public Sub TheResultNamesThePlayerWithMoreCorrectAnswers(Ann As Integer, Bob As Integer, Winner As String)
        Dim Result = Play(Ann, Bob)
        Assert.True(Result.Visible)
        Assert.Equal(Winner, Result.Label3.Text)
        Assert.Equal("Ann : " & Ann, Result.Label4.Text)
        Assert.Equal("Bob : " & Bob, Result.Label5.Text)
        ' The second score label has to fit inside the result window.
        Assert.True(Result.Label5.Bottom <= Result.ClientSize.Height)
    End Sub

    <Fact>
    Public Sub AnEmptyNameStartsNothing()
        Dim Setup = Forms.MultiplayerGameOption
        Setup.Show()
        Setup.TextBox1.Text = "Ann"
        Answer("OK")
        Setup.Button1.PerformClick()
        Assert.True(Setup.Visible)
        Assert.Null(Application.OpenForms("GameScreen"))
    End Sub

    <Fact>
    Public Sub EnterRegistersTheGameOnceAndOpensMyRecord()
        Dim Result = Play(1, 0)
        Answer("OK")
        Press(Result, Keys.Return)
        Assert.True(Result.IsDisposed)
        Assert.True(Forms.MyRecord.Visible)
        Dim Lines = Split(Settings.Records, vbNewLine)
        ' Records was empty, so the first line is empty and the entry starts at the dashed line.
        Assert.Equal({"", New String("-"c, 64), "Multiplayer Game", "Ann vs Bob", "Who won : Ann", "Ann : 1", "Bob : 0"}, Lines.Take(7))
        Assert.Equal(8, Lines.Length)
    End Sub

    <Fact>
    Public Sub EscOpensAFreshSetup()
        Dim Result = Play(0, 0)
        Dim Setup = Forms.MultiplayerGameOption
        Press(Result, Keys.Escape)
        Assert.True(Result.IsDisposed)
        ' The setup that held both names is disposed, and the visible one is a new instance with
        ' empty name boxes.
        Assert.True(Setup.IsDisposed)
        Assert.True(Forms.MultiplayerGameOption.Visible)
        Assert.Equal("", Forms.MultiplayerGameOption.TextBox1.Text)
        Assert.Equal("", Settings.Records)
    End Sub
End Class
