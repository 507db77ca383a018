''' <summary>
''' Checks SelectOption's two picture buttons, Escape from the screens they open, and the hover
''' effect that swaps each picture and its border.
''' </summary>
Public Class SelectOptionTests
    Inherits FormsTest

    <Fact>
    Public Sub SinglePlayerOpensGameTypeAndMultiplayerOpensItsSetup()
        Forms.SelectOption.Show()
        Raise(Forms.SelectOption.PictureBox2, "Click")
        Assert.True(Forms.GameType.Visible)
        ' Shown again because the first click moved away from SelectOption before the Multiplayer
        ' picture is tried.
        Forms.SelectOption.Show()
        Raise(Forms.SelectOption.PictureBox3, "Click")
        Assert.True(Forms.MultiplayerGameOption.Visible)
    End Sub

    <Fact>
    Public Sub EscOnGameTypeOrTheMultiplayerSetupReturnsToSelectOption()
        For Each Screen As Form In {Forms.GameType, Forms.MultiplayerGameOption}
            Screen.Show()
            Press(Screen, Keys.Escape)
            Assert.True(Screen.IsDisposed)
            Assert.True(Forms.SelectOption.Visible)
            ' Dispose it so that the next screen's Escape has to bring a new SelectOption up.
            Forms.SelectOption = Nothing
        Next
    End Sub

    <Fact>
    Public Sub HoverSwapsEachPictureAndItsBorder()
        Forms.SelectOption.Show()
        For Each Box In {Forms.SelectOption.PictureBox2, Forms.SelectOption.PictureBox3}
            Dim Picture = Box.Image
            Raise(Box, "MouseHover")
            Assert.Equal(BorderStyle.None, Box.BorderStyle)
            Assert.NotSame(Picture, Box.Image)
            Picture = Box.Image
            ' A MouseLeave reported while the pointer is still over the box must leave the hover
            ' look unchanged.
            Cursor.Position = Box.PointToScreen(New Point(Box.Width \ 2, Box.Height \ 2))
            Raise(Box, "MouseLeave")
            Assert.Equal(BorderStyle.None, Box.BorderStyle)
            Assert.Same(Picture, Box.Image)
            ' Once the pointer is really outside, the border and the picture go back to their
            ' resting state.
            Cursor.Position = Box.PointToScreen(New Point(Box.Width + 5, Box.Height + 5))
            Raise(Box, "MouseLeave")
            Assert.Equal(BorderStyle.Fixed3D, Box.BorderStyle)
            Assert.NotSame(Picture, Box.Image)
        Next
    End Sub
End Class
