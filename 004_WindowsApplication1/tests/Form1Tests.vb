Imports Xunit

Public Class Form1Tests

    <Fact>
    Public Sub StartBeginsARoundWhosePressesCountUntilTimer2EndsIt()
        Using game As New Form1()
            game.Show()
            game.Butstart.PerformClick()
            Assert.Equal("the hatis = ", game.lblhatis.Text)
            Assert.True(game.Butpress.Enabled)
            Assert.False(game.Butstart.Enabled)
            Assert.Equal(2000, game.Timer1.Interval)

            game.Butpress.PerformClick()
            game.Butpress.PerformClick()
            Assert.Equal("the hatis = 2", game.lblhatis.Text)

            Dim before As Drawing.Point = game.Butpress.Location
            game.Timer1.Interval = 20
            PumpUntil(Function() game.Butpress.Location <> before)
            Assert.NotEqual(before, game.Butpress.Location)

            game.Timer2.Interval = 20
            PumpUntil(Function() game.Butstart.Enabled)
            Assert.True(game.Butstart.Enabled)
            Assert.False(game.Butpress.Enabled)

            game.Butstart.PerformClick()
            Assert.Equal("the hatis = ", game.lblhatis.Text)
        End Using
    End Sub
End Class
