Imports Xunit

Public Class Form1Tests

    <Fact>
    Public Sub StartBeginsARoundWhosePressesCountUntilTimer2EndsIt()
        Using game As New Form1()
            game.Show()
            ' Neither timer runs until Start is pressed.
            Assert.False(game.Timer1.Enabled Or game.Timer2.Enabled)
            game.Butstart.PerformClick()
            Assert.Equal("the hatis = ", game.lblhits.Text)
            Assert.True(game.Butpress.Enabled)
            Assert.False(game.Butstart.Enabled)
            Assert.Equal(2000, game.Timer1.Interval)

            ' Start clears the count, so after two presses the label reads the prefix followed by
            ' 2.
            game.Butpress.PerformClick()
            game.Butpress.PerformClick()
            Assert.Equal("the hatis = 2", game.lblhits.Text)

            ' Shortened intervals let the button jump and the round end within the pump's
            ' ten-second limit. After that, Start can begin a fresh round.
            AssertJumpsThenEnds(game.Butpress, game.Butstart, game.Timer1, game.Timer2)

            game.Butstart.PerformClick()
            Assert.Equal("the hatis = ", game.lblhits.Text)
        End Using
    End Sub
End Class
