''' <summary>
''' The forms as the program reaches them, through the My.Forms default instances, and the saved
''' settings. Each test starts from empty settings with no form open, and leaves none open.
''' </summary>
Friend Module App
    Friend ReadOnly Property Forms As FasterTyper.My.MyProject.MyForms
        Get
            Return FasterTyper.My.MyProject.Forms
        End Get
    End Property

    Friend ReadOnly Property Settings As FasterTyper.My.MySettings
        Get
            Return FasterTyper.My.MySettings.Default
        End Get
    End Property
End Module

Public MustInherit Class FormsTest
    Implements IDisposable

    Private ReadOnly Answers As New Queue(Of String)
    Private WithEvents Answerer As New Timer With {.Interval = 50}

    Protected Sub New()
        CloseAll()
        For Each Name In {"theme", "ach1", "ach2", "ach3", "ach4", "ach5", "ach6", "Records"}
            Settings(Name) = ""
        Next
        Settings.Save()
    End Sub

    ''' <summary>
    ''' Setting a default instance to Nothing disposes it without raising FormClosing.
    ''' </summary>
    Private Shared Sub CloseAll()
        Forms.Form1 = Nothing
        Forms.SelectOption = Nothing
        Forms.GameType = Nothing
        Forms.GameScreen = Nothing
        Forms.GameRegister = Nothing
        Forms.MyRecord = Nothing
        Forms.MultiplayerGameOption = Nothing
        Forms.MultiplayerGameResult = Nothing
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Answerer.Stop()
        CloseAll()
        Assert.Empty(Answers)
    End Sub

    ''' <summary>
    ''' The next message boxes are answered in order by the buttons with these texts.
    ''' </summary>
    Protected Sub Answer(ParamArray Buttons As String())
        For Each Caption In Buttons
            Answers.Enqueue(Caption)
        Next
        Answerer.Start()
    End Sub

    Private Sub Answerer_Tick(sender As Object, e As EventArgs) Handles Answerer.Tick
        For Each Box As Form In Application.OpenForms
            If Box.Modal AndAlso Answers.Count > 0 Then
                For Each Control As Control In Box.Controls
                    If TypeOf Control Is Button AndAlso Control.Text = Answers.Peek() Then
                        Answers.Dequeue()
                        CType(Control, Button).PerformClick()
                        Return
                    End If
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' A key pressed on the form's focused control, dispatched as the message loop does.
    ''' </summary>
    Protected Shared Sub Press(Form As Form, Key As Keys)
        Dim Target As Control = If(Form.ActiveControl, Form)
        Dim KeyDown = Message.Create(Target.Handle, &H100, New IntPtr(Key), IntPtr.Zero)
        If Target.PreProcessControlMessage(KeyDown) <> PreProcessControlState.MessageProcessed Then
            GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {KeyDown})
        End If
    End Sub

    ''' <summary>
    ''' Raises a mouse event such as Click or MouseHover on a control.
    ''' </summary>
    Protected Shared Sub Raise(Control As Control, EventName As String)
        GetType(Control).GetMethod("On" & EventName, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Control, {EventArgs.Empty})
    End Sub

    Protected Shared Sub Pump(Milliseconds As Integer)
        Dim Clock = Diagnostics.Stopwatch.StartNew()
        While Clock.ElapsedMilliseconds < Milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
    End Sub

    ''' <summary>
    ''' A Beginner game started from GameType.
    ''' </summary>
    Protected Shared Function Beginner() As GameScreen
        Forms.GameType.Show()
        Forms.GameType.Button1.PerformClick()
        Return Forms.GameScreen
    End Function

    ''' <summary>
    ''' The shown text typed exactly: a correct answer, confirmed by its message.
    ''' </summary>
    Protected Sub TypeShownText(Game As GameScreen)
        Answer("OK")
        Game.RichTextBox2.Text = Game.RichTextBox1.Text
    End Sub

    ''' <summary>
    ''' A Beginner game with one correct answer and none wrong, given up.
    ''' </summary>
    Protected Function GiveUp() As GameRegister
        Dim Game = Beginner()
        TypeShownText(Game)
        Answer("Yes")
        Press(Game, Keys.Escape)
        Return Forms.GameRegister
    End Function
End Class
