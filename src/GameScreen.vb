''' <summary>
''' Runs one timed typing game: a phrase is shown in RichTextBox1, the player types it into
''' RichTextBox2, and each text has Label3 seconds before the countdown runs out. Submitting goes
''' through Button1_Click, whether by exact match while typing, by the button or F1, or by the
''' countdown reaching zero; it counts correct texts in Label8 and wrong ones in Label10, resets the
''' countdown and, on a match, picks a new phrase through the ten word methods. Giving up goes
''' through Button3_Click, whether by the button, Escape or closing the window; it hands the counts
''' to GameRegister or, in multiplayer, to MultiplayerGameOption. CloseReason lets FormClosing tell
''' a close made by the code from one made by the user. The Achiever timer separately checks level
''' and count for one-time achievements kept in My.Settings.
''' </summary>
Public Class GameScreen

    ''' <summary>
    ''' Set to "End" just before the code closes the form, so that FormClosing lets the close
    ''' through and sets it back to Nothing. While it is Nothing, any other close attempt is
    ''' cancelled and turned into the give-up prompt.
    ''' </summary>
    Dim CloseReason As String

    ''' <summary>
    ''' True while a multiplayer turn is played: giving up then hands the correct count to
    ''' MultiplayerGameOption instead of opening GameRegister.
    ''' </summary>
    Friend Multiplayer As Boolean

    ''' <summary>
    ''' Starts a game that gives Seconds for each text, for GameType's levels and the multiplayer
    ''' turns. The bar counts down from Seconds, so its Value must start there and not at 0.
    ''' </summary>
    Friend Sub StartGame(ByVal Seconds As Integer)
        ' Label3 keeps the full time per text and is read later to name the level and to choose
        ' achievements. Label6 is the live countdown, which is reset from Label3 after each
        ' submission or restart.
        Label3.Text = Seconds
        Label6.Text = Seconds
        ProgressBar1.Maximum = Seconds
        ProgressBar1.Value = Seconds
        Me.Show()
    End Sub

    Private Sub GameScreen_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Comparing a String with Nothing using = treats Nothing as an empty string, so the second
        ' branch catches both Nothing and "". Any other value falls through both branches and the
        ' close goes ahead.
        If CloseReason = "End" Then
            CloseReason = Nothing
        ElseIf CloseReason = Nothing Then
            ' Cancelling keeps the form open. Button3_Click then asks, and a confirmed give-up
            ' sets CloseReason and closes again, which this handler then lets through.
            e.Cancel = True
            Button3_Click(sender, e)
        End If
    End Sub

    Private Sub GameScreen_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F1 submits, Escape gives up and F2 restarts the current text. Each key calls the
        ' matching button handler, so keyboard and mouse share one path.
        If e.KeyCode = Keys.F1 Then
            Button1_Click(sender, e)
        ElseIf e.KeyCode = Keys.Escape Then
            Button3_Click(sender, e)
        ElseIf e.KeyCode = Keys.F2 Then
            Button2_Click(sender, e)
        End If
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Both timers stop first, so neither the countdown nor an automatic submission at zero can
        ' fire while the confirmation box is open. Answering No restarts them with the remaining
        ' time unchanged.
        TimeElapsed.Enabled = False
        TimeTakenProgress.Enabled = False

        If MessageBox.Show("Are you sure you want to giveup?", "Giveup..(Game paused)", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            If Multiplayer Then
                ' CloseReason must be set before Close; otherwise FormClosing would cancel the
                ' close and show this prompt a second time.
                CloseReason = "End"
                Me.Close()
                ' A multiplayer turn passes on only the correct count from Label8; the wrong count
                ' in Label10 is not handed over.
                MultiplayerGameOption.TurnEnded(Label8.Text)
                Exit Sub
            End If
            GameRegister.Show()
            GameRegister.BringToFront()

            ' The level name is derived from the seconds per text. For example, StartGame(10)
            ' leaves Label3 at "10", so GameRegister shows "Normal". A time not in this list
            ' leaves GameRegister.Label7 as it was.
            If Label3.Text = "16" Then GameRegister.Label7.Text = "Beginner"
            If Label3.Text = "13" Then GameRegister.Label7.Text = "Amateur"
            If Label3.Text = "10" Then GameRegister.Label7.Text = "Normal"
            If Label3.Text = "7" Then GameRegister.Label7.Text = "Intermediate"
            If Label3.Text = "5" Then GameRegister.Label7.Text = "Hard"
            If Label3.Text = "4" Then GameRegister.Label7.Text = "FasterTyper"

            ' GameRegister gets the correct texts from Label8 and the wrong attempts from Label10.
            GameRegister.Label8.Text = Label8.Text
            GameRegister.Label9.Text = Label10.Text
            CloseReason = "End"
            Me.Close()
            ' Focus moves to GameRegister after this form closes, so the player can type there at
            ' once.
            GameRegister.TextBox1.Focus()
        Else
            TimeElapsed.Enabled = True
            TimeTakenProgress.Enabled = True
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Restarts the current text without counting a wrong attempt. The typed text is cleared
        ' and the countdown label and bar go back to full, while the target phrase and the running
        ' timers are left as they are.
        RichTextBox2.Clear()
        Label6.Text = Label3.Text
        ProgressBar1.Value = ProgressBar1.Maximum
    End Sub

    Private Sub TimeTakenProgress_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeTakenProgress.Tick
        ' The bar mirrors the countdown by losing one step per tick; with 7 seconds it shows 7, 6,
        ' and so on down to 0.
        ProgressBar1.Value = ProgressBar1.Value - 1

        If ProgressBar1.Value <= 0 Then
            ' The timer stops at 0 so the bar is not decremented further. Button1_Click turns it
            ' on again after the next submission.
            TimeTakenProgress.Enabled = False
        End If
    End Sub

    Private Sub TimeElapsed_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeElapsed.Tick
        ' Label6 holds the remaining seconds as text. VB converts it to a number for the
        ' subtraction and the comparison, and back to text on assignment.
        Label6.Text = Label6.Text - 1
        If Label6.Text <= 0 Then
            ' Reaching zero submits whatever has been typed. A match counts as correct; anything
            ' else counts one wrong attempt and restarts the same text with full time. For
            ' example, with Label3 at "5", Label6 reads 0 after five ticks and the text is
            ' checked.
            Button1_Click(sender, e)
        End If
    End Sub

    Private Sub PanelHider_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PanelHider.Tick
        ' This is a one-shot timer. AchievementPack1 shows Panel3 and enables it, and the first
        ' tick hides the panel and disables the timer again, so the notice stays up for one
        ' interval.
        Panel3.Hide()
        PanelHider.Enabled = False
    End Sub

    Private Sub RichTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox2.TextChanged
        ' Runs on every edit, so typing an exact match submits without pressing F1. Because this
        ' is plain string equality, case, spaces and punctuation must all match. When
        ' Button1_Click clears the box this handler runs again, but the empty text never equals a
        ' phrase.
        If RichTextBox2.Text = RichTextBox1.Text Then
            Button1_Click(sender, e)
        End If
    End Sub

    Private Sub Achiever_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Achiever.Tick
        ' Achievements are polled on this timer rather than checked right after a correct answer.
        ' A count is therefore only seen if it is still current when the timer ticks.
        AchievementPack1()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Exact string comparison of typed text against the target. It is reached from the button,
        ' from F1, from an exact match while typing, and from the countdown hitting zero.
        If RichTextBox2.Text = RichTextBox1.Text Then
            ' Windows Forms timers keep ticking while a message box waits. They are stopped here
            ' so the countdown neither runs on nor resubmits during the box.
            TimeElapsed.Enabled = False
            TimeTakenProgress.Enabled = False
            ProgressBar1.Value = ProgressBar1.Maximum
            ' Val reads an empty or non-numeric label as 0, so the first correct text sets the
            ' count to 1.
            Label8.Text = Val(Label8.Text) + 1
            Label6.Text = Label3.Text
            MsgBox("Correct! Moving to next text", MsgBoxStyle.Information)
            RichTextBox2.Clear()
            TimeElapsed.Enabled = True
            TimeTakenProgress.Enabled = True

            ' Int(Rnd() * 100) gives a whole number from 0 to 99, written as text into
            ' RichTextBox1. The word method whose cases include that number replaces it with its
            ' phrase; for example, 47 becomes "Japan".
            RichTextBox1.Text = Int(Rnd() * 100)
            word1to10()
            word11to20()
            word21to30()
            word31to40()
            word41to50()
            word51to60()
            word61to70()
            word71to80()
            word81to90()
            word91to100()
            RichTextBox2.Focus()
        Else
            ' The target phrase is kept, so the player retries the same text with full time; only
            ' the wrong count in Label10 goes up.
            TimeElapsed.Enabled = False
            TimeTakenProgress.Enabled = False
            MsgBox("Wrong! Please try again!", MsgBoxStyle.Exclamation)
            ' Label10's text is converted to a number before 1 is added, so "2" becomes "3".
            Label10.Text = Label10.Text + 1
            RichTextBox2.Clear()
            Label6.Text = Label3.Text
            ProgressBar1.Value = ProgressBar1.Maximum
            RichTextBox2.Focus()
            TimeTakenProgress.Enabled = True
            TimeElapsed.Enabled = True
        End If
    End Sub

    Private Sub GameScreen_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' An empty theme setting is stored as "Blue" and saved. "Blue" and "Black" recolour the
        ' form, panels, text boxes and buttons, and any other value keeps the designer colours.
        If My.Settings.theme = Nothing Then
            My.Settings.theme = "Blue"
            My.Settings.Save()
        ElseIf My.Settings.theme = "Blue" Then
            Me.BackColor = Color.MidnightBlue
            Me.Panel1.BackColor = Color.RoyalBlue
            Me.Panel2.BackColor = Color.RoyalBlue
            Me.Panel3.BackColor = Color.RoyalBlue
            Me.Panel1.ForeColor = Color.White
            Me.Panel2.ForeColor = Color.White
            Me.Panel3.ForeColor = Color.White
            Me.RichTextBox1.BackColor = Color.LightSteelBlue
            Me.RichTextBox2.BackColor = Color.SteelBlue
            Me.Button2.BackColor = Color.CornflowerBlue
            Me.Button1.BackColor = Color.CornflowerBlue
            Me.Button3.BackColor = Color.CornflowerBlue

        ElseIf My.Settings.theme = "Black" Then
            Me.BackColor = Color.Black
            Me.Panel1.BackColor = Color.DimGray
            Me.Panel2.BackColor = Color.DimGray
            Me.Panel3.BackColor = Color.DimGray
            Me.Panel1.ForeColor = Color.White
            Me.Panel2.ForeColor = Color.White
            Me.Panel3.ForeColor = Color.White
            Me.RichTextBox1.BackColor = Color.DimGray
            Me.RichTextBox2.BackColor = Color.Gray
            Me.Button2.BackColor = Color.DimGray
            Me.Button1.BackColor = Color.DimGray
            Me.Button3.BackColor = Color.DimGray

        End If
        Me.RichTextBox2.Focus()
        ' The first text is chosen the same way as after each correct answer in Button1_Click, so
        ' both places must call the same word methods if the list changes.
        RichTextBox1.Text = Int(Rnd() * 100)
        word1to10()
        word11to20()
        word21to30()
        word31to40()
        word41to50()
        word51to60()
        word61to70()
        word71to80()
        word81to90()
        word91to100()
    End Sub


    ''' <summary>
    ''' Each of the six blocks pairs a seconds-per-text value in Label3 with an exact correct count
    ''' in Label8: 16 with 8, 13 with 12, 10 with 12, 7 with 15, 5 with 23, and 4 with 30. An
    ''' achievement is granted only once per settings store, because its ach flag is set to "Pass"
    ''' and saved first. Granting shows Panel3 with the title in Label12, starts PanelHider to hide
    ''' it, and appends a separator, the title and the local time to My.Settings.Records.
    ''' </summary>
    Private Sub AchievementPack1()
        If Label3.Text = "16" Then
            If Label8.Text = "8" Then
                ' The empty Then branch skips an achievement that has already passed.
                If My.Settings.ach1 = "Pass" Then
                Else
                    My.Settings.ach1 = "Pass"
                    My.Settings.Save()
                    Panel3.Show()
                    PanelHider.Enabled = True
                    Label12.Text = "I just want to try"

                    ' Label12 must already hold the title, because the record line is built from
                    ' it.
                    My.Settings.Records = My.Settings.Records + ControlChars.NewLine + "----------------------------------------------------------------" _
                    + ControlChars.NewLine + "'" + Label12.Text + "' achieved" + ControlChars.NewLine + "Time : " & My.Computer.Clock.LocalTime
                    My.Settings.Save()
                End If
            End If
        End If
        If Label3.Text = "13" Then
            If Label8.Text = "12" Then
                If My.Settings.ach2 = "Pass" Then
                Else
                    My.Settings.ach2 = "Pass"
                    My.Settings.Save()
                    Panel3.Show()
                    PanelHider.Enabled = True
                    Label12.Text = "Learning to be like a normal"

                    My.Settings.Records = My.Settings.Records + ControlChars.NewLine + "----------------------------------------------------------------" _
                    + ControlChars.NewLine + "'" + Label12.Text + "' achieved" + ControlChars.NewLine + "Time : " & My.Computer.Clock.LocalTime
                    My.Settings.Save()
                End If
            End If
        End If
        If Label3.Text = "10" Then
            ' Counts are compared as text, so the grant happens only while Label8 reads exactly
            ' "12"; a count already past it does not qualify.
            If Label8.Text = "12" Then
                If My.Settings.ach3 = "Pass" Then
                Else
                    My.Settings.ach3 = "Pass"
                    My.Settings.Save()
                    Panel3.Show()
                    PanelHider.Enabled = True
                    Label12.Text = "I am Normal!"

                    My.Settings.Records = My.Settings.Records + ControlChars.NewLine + "----------------------------------------------------------------" _
                    + ControlChars.NewLine + "'" + Label12.Text + "' achieved" + ControlChars.NewLine + "Time : " & My.Computer.Clock.LocalTime
                    My.Settings.Save()
                End If
            End If
        End If
        If Label3.Text = "7" Then
            If Label8.Text = "15" Then
                If My.Settings.ach4 = "Pass" Then
                Else
                    My.Settings.ach4 = "Pass"
                    My.Settings.Save()
                    Panel3.Show()
                    PanelHider.Enabled = True
                    Label12.Text = "Just ask me right away,I will type it"

                    My.Settings.Records = My.Settings.Records + ControlChars.NewLine + "----------------------------------------------------------------" _
                    + ControlChars.NewLine + "'" + Label12.Text + "' achieved" + ControlChars.NewLine + "Time : " & My.Computer.Clock.LocalTime
                    My.Settings.Save()
                End If
            End If
        End If
        If Label3.Text = "5" Then
            If Label8.Text = "23" Then
                If My.Settings.ach5 = "Pass" Then
                Else
                    My.Settings.ach5 = "Pass"
                    My.Settings.Save()
                    Panel3.Show()
                    PanelHider.Enabled = True
                    Label12.Text = "Ready to become FasterTyper"

                    My.Settings.Records = My.Settings.Records + ControlChars.NewLine + "----------------------------------------------------------------" _
                    + ControlChars.NewLine + "'" + Label12.Text + "' achieved" + ControlChars.NewLine + "Time : " & My.Computer.Clock.LocalTime
                    My.Settings.Save()
                End If
            End If
        End If
        If Label3.Text = "4" Then
            ' This is the highest level's achievement and needs 30 correct texts at 4 seconds
            ' each.
            If Label8.Text = "30" Then
                If My.Settings.ach6 = "Pass" Then
                Else
                    My.Settings.ach6 = "Pass"
                    My.Settings.Save()
                    Panel3.Show()
                    PanelHider.Enabled = True
                    Label12.Text = "I am the FasterTyper"

                    My.Settings.Records = My.Settings.Records + ControlChars.NewLine + "----------------------------------------------------------------" _
                    + ControlChars.NewLine + "'" + Label12.Text + "' achieved" + ControlChars.NewLine + "Time : " & My.Computer.Clock.LocalTime
                    My.Settings.Save()
                End If
            End If
        End If
    End Sub

    Private Sub word1to10()
        ' Selects on the text of RichTextBox1, which Button1_Click and GameScreen_Load set to a
        ' number. That number is matched against the Integer cases and, on a hit, replaced by its
        ' phrase; text matching none of the cases is left unchanged.
        Select Case RichTextBox1.Text

            Case 0
                RichTextBox1.Text = "computer"
            Case 1
                RichTextBox1.Text = "technology"
            Case 2
                RichTextBox1.Text = "powerful machine"
            Case 3
                RichTextBox1.Text = "keyboard"
            Case 4
                RichTextBox1.Text = "mouse"
            Case 5
                RichTextBox1.Text = "home"
            Case 6
                RichTextBox1.Text = "ram"
            Case 7
                RichTextBox1.Text = "monitor"
            Case 8
                RichTextBox1.Text = "graphic card"
            Case 9
                RichTextBox1.Text = "ati radeon hd"
            Case 10
                RichTextBox1.Text = "nvidia geforce series"

        End Select
    End Sub
    Private Sub word11to20()
        ' Covers 11 to 20 the same way. The phrase is compared exactly as written, so mixed case
        ' such as "AMD Fusion" must be typed in that case.
        Select Case RichTextBox1.Text

            Case 11
                RichTextBox1.Text = "dog"

            Case 12
                RichTextBox1.Text = "cat"

            Case 13
                RichTextBox1.Text = "speaker"

            Case 14
                RichTextBox1.Text = "hard drive"

            Case 15
                RichTextBox1.Text = "AMD Fusion"

            Case 16
                RichTextBox1.Text = "Telsra"

            Case 17
                RichTextBox1.Text = "Dell"

            Case 18
                RichTextBox1.Text = "Hewlett Packard"

            Case 19
                RichTextBox1.Text = "Windows 8"

            Case 20
                RichTextBox1.Text = "Malaysia"

        End Select
    End Sub
    Private Sub word21to30()
        ' Covers 21 to 30. The longer phrases here include spaces, a colon and a plus sign, all of
        ' which must be typed exactly.
        Select Case RichTextBox1.Text

            Case 21
                RichTextBox1.Text = "laptop"

            Case 22
                RichTextBox1.Text = "VB.NET"

            Case 23
                RichTextBox1.Text = "Microsoft Visual Studio 2012"

            Case 24
                RichTextBox1.Text = "Children"

            Case 25
                RichTextBox1.Text = "Charm Bar"

            Case 26
                RichTextBox1.Text = "Need for Speed Most Wanted 2012"

            Case 27
                RichTextBox1.Text = "Angry Birds Game Collection"

            Case 28
                RichTextBox1.Text = "Samsung Galaxy S3"

            Case 29
                RichTextBox1.Text = "HTC One X+"

            Case 30
                RichTextBox1.Text = "Android 4.0 : Ice Cream Sandwich"

        End Select
    End Sub
    Private Sub word31to40()
        ' Covers 31 to 40. Punctuation such as the exclamation mark and the two dots belongs to
        ' the target text.
        Select Case RichTextBox1.Text

            Case 31
                RichTextBox1.Text = "Brother"

            Case 32
                RichTextBox1.Text = "learn"

            Case 33
                RichTextBox1.Text = "borrow"

            Case 34
                RichTextBox1.Text = "cpu"

            Case 35
                RichTextBox1.Text = "Malaysia Boleh!"

            Case 36
                RichTextBox1.Text = "Nasi lemak"

            Case 37
                RichTextBox1.Text = "HaHaHa.."

            Case 38
                RichTextBox1.Text = "Faster"

            Case 39
                RichTextBox1.Text = "Stability"

            Case 40
                RichTextBox1.Text = "Maintanance"

        End Select
    End Sub
    Private Sub word41to50()
        ' Covers 41 to 50. The brackets in the last two phrases must be typed as well.
        Select Case RichTextBox1.Text

            Case 41
                RichTextBox1.Text = "creative"

            Case 42
                RichTextBox1.Text = "motivate"

            Case 43
                RichTextBox1.Text = "good"

            Case 44
                RichTextBox1.Text = "find"

            Case 45
                RichTextBox1.Text = "Samsung"

            Case 46
                RichTextBox1.Text = "Korea"

            Case 47
                RichTextBox1.Text = "Japan"

            Case 48
                RichTextBox1.Text = "Arab"

            Case 49
                RichTextBox1.Text = "United State of America (USA)"

            Case 50
                RichTextBox1.Text = "United Kingdom (UK)"

        End Select
    End Sub
    Private Sub word51to60()
        ' Covers 51 to 60 the same way as the other word methods.
        Select Case RichTextBox1.Text

            Case 51
                RichTextBox1.Text = "stopwatch"

            Case 52
                RichTextBox1.Text = "watching television"

            Case 53
                RichTextBox1.Text = "internet"

            Case 54
                RichTextBox1.Text = "explore"

            Case 55
                RichTextBox1.Text = "maximize"

            Case 56
                RichTextBox1.Text = "science"

            Case 57
                RichTextBox1.Text = "economy"

            Case 58
                RichTextBox1.Text = "car"

            Case 59
                RichTextBox1.Text = "Monster Garage"

            Case 60
                RichTextBox1.Text = "DC"

        End Select
    End Sub
    Private Sub word61to70()
        ' Covers 61 to 70. The spelling of each phrase is the target, so the player must type it
        ' as written here.
        Select Case RichTextBox1.Text

            Case 61
                RichTextBox1.Text = "Ken Block"

            Case 62
                RichTextBox1.Text = "World Rally Championship (WRC)"

            Case 63
                RichTextBox1.Text = "best friend"

            Case 64
                RichTextBox1.Text = "metaphor"

            Case 65
                RichTextBox1.Text = "alibi"

            Case 66
                RichTextBox1.Text = "legal"

            Case 67
                RichTextBox1.Text = "guilty"

            Case 68
                RichTextBox1.Text = "sick"

            Case 69
                RichTextBox1.Text = "tireness"

            Case 70
                RichTextBox1.Text = "simulator"

        End Select
    End Sub
    Private Sub word71to80()
        ' Covers 71 to 80. The player must type the slashes and dots of case 80 exactly.
        Select Case RichTextBox1.Text

            Case 71
                RichTextBox1.Text = "stimuli"

            Case 72
                RichTextBox1.Text = "stimulus"

            Case 73
                RichTextBox1.Text = "organ"

            Case 74
                RichTextBox1.Text = "heart"

            Case 75
                RichTextBox1.Text = "alone"

            Case 76
                RichTextBox1.Text = "so dim"

            Case 77
                RichTextBox1.Text = "Europe"

            Case 78
                RichTextBox1.Text = "Greenland"

            Case 79
                RichTextBox1.Text = "Eskimo"

            Case 80
                RichTextBox1.Text = "..../...."

        End Select
    End Sub
    Private Sub word81to90()
        ' Covers 81 to 90. The question mark and exclamation mark in cases 87 and 89 are part of
        ' the target.
        Select Case RichTextBox1.Text

            Case 81
                RichTextBox1.Text = "falcon"

            Case 82
                RichTextBox1.Text = "eccentric"

            Case 83
                RichTextBox1.Text = "pile of salt"

            Case 84
                RichTextBox1.Text = "mechanical engineering"

            Case 85
                RichTextBox1.Text = "mechatronic"

            Case 86
                RichTextBox1.Text = "Ireland"

            Case 87
                RichTextBox1.Text = "Denmark or Germany?"

            Case 88
                RichTextBox1.Text = "Microsoft Visual Studio 2015"

            Case 89
                RichTextBox1.Text = "Windows 10 Support!"

            Case 90
                ' Backslashes are not escape characters in VB strings, so the player types four
                ' slashes, two dots and four backslashes exactly as shown.
                RichTextBox1.Text = "////..\\\\"

        End Select
    End Sub
    Private Sub word91to100()
        ' Covers the last block of numbers the same way as the other word methods.
        Select Case RichTextBox1.Text

            Case 91
                ' Holds four literal characters, including one backslash.
                RichTextBox1.Text = "+-\/"

            Case 92
                ' The ampersand is an ordinary character here and must be typed.
                RichTextBox1.Text = "soldering & ionize"

            Case 93
                RichTextBox1.Text = "ASUS S551LB Ultrabook"

            Case 94
                RichTextBox1.Text = "Intel Core Skylake 6th Generation"

            Case 95
                RichTextBox1.Text = "Sonic Gear Speakers"

            Case 96
                RichTextBox1.Text = "leisure time"

            Case 97
                RichTextBox1.Text = "Solid State Drive (SSD)"

            Case 98
                RichTextBox1.Text = "Random Access Memory (RAM)"

            Case 99
                RichTextBox1.Text = "Different perspective brings expectation"

            Case 100
                RichTextBox1.Text = "Never give up!!!"

        End Select
    End Sub
End Class
