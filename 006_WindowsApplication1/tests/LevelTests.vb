Imports Xunit

Public Class LevelTests

    <Fact>
    Public Sub StartOpensForm2WhoseRoundsJumpAtTheChosenLevelAndCountHits()
        Dim forms As Global.WindowsApplication1.My.MyProject.MyForms = Global.WindowsApplication1.My.MyProject.Forms
        Dim levels As Form1 = forms.Form1
        levels.Show()
        Assert.True(levels.RadioButton1.Checked)
        levels.Button1.PerformClick()
        Dim game As Form2 = forms.Form2
        Try
            Assert.True(game.Visible)

            game.Butstart.PerformClick()
            Assert.Equal(2000, game.Timer1.Interval)
            Assert.False(game.Butstart.Enabled)
            game.Butpress.PerformClick()
            Assert.Equal("Number of hits = 1 ", game.lblhits.Text)

            Dim before As Drawing.Point = game.Butpress.Location
            game.Timer1.Interval = 20
            PumpUntil(Function() game.Butpress.Location <> before)
            Assert.NotEqual(before, game.Butpress.Location)

            game.Timer2.Interval = 20
            PumpUntil(Function() game.Butstart.Enabled)
            Assert.True(game.Butstart.Enabled)
            Assert.False(game.Butpress.Enabled)

            levels.RadioButton2.Checked = True
            game.Butstart.PerformClick()
            Assert.Equal(1000, game.Timer1.Interval)
        Finally
            game.Close()
            levels.Close()
        End Try
    End Sub
End Class
