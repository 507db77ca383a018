''' <summary>
''' Checks Form1's two routes into SelectOption and back, and that the theme button saves a theme
''' which screens opened later follow.
''' </summary>
Public Class Form1Tests
    Inherits FormsTest

    <Fact>
    Public Sub PlayOpensSelectOptionWhoseBackOrEscBringsForm1Back()
        ' Both the Back arrow and Escape are checked, each in its own pass through the same steps.
        For Each Back As Action In {Sub() Raise(Forms.SelectOption.PictureBox1, "Click"), Sub() Press(Forms.SelectOption, Keys.Escape)}
            Forms.Form1.Show()
            Forms.Form1.Button1.PerformClick()
            Dim Options = Forms.SelectOption
            Assert.True(Options.Visible)
            Assert.False(Forms.Form1.Visible)
            Back()
            Assert.True(Options.IsDisposed)
            Assert.True(Forms.Form1.Visible)
        Next
    End Sub

    <Fact>
    Public Sub ThemeButtonSwitchesBetweenBlackAndBlueForScreensOpenedAfterwards()
        Forms.Form1.Show()
        Assert.Equal("Blue", Settings.theme)
        For Each Theme In {Color.Black, Color.MidnightBlue}
            Forms.Form1.Button3.PerformClick()
            ' Reloading proves that the theme was saved, not only changed in memory.
            Settings.Reload()
            Assert.Equal(If(Theme = Color.Black, "Black", "Blue"), Settings.theme)
            Assert.Equal(Theme, Forms.Form1.BackColor)
            Forms.SelectOption.Show()
            Assert.Equal(Theme, Forms.SelectOption.BackColor)
            ' Disposing the default instance makes the next pass load a new SelectOption, whose
            ' Load reads the switched theme.
            Forms.SelectOption = Nothing
        Next
    End Sub
End Class
