Imports Xunit

Public Class LevelTests

    <Fact>
    Public Sub StartOpensForm2WhoseRoundsJumpAtTheChosenLevelAndCountHits()
        ' The default instances are used so Form2 reads its level from this same Form1.
        Dim forms As Global.WindowsApplication1.My.MyProject.MyForms = Global.WindowsApplication1.My.MyProject.Forms
        Dim levels As Form1 = forms.Form1
        levels.Show()
        Assert.True(levels.RadioButton1.Checked)
        levels.Button1.PerformClick()
        Dim game As Form2 = forms.Form2
        Try
            Assert.True(game.Visible)

            game.Butstart.PerformClick()
            ' The first level gives a jump interval of 2000 ms.
            Assert.Equal(2000, game.Timer1.Interval)
            Assert.False(game.Butstart.Enabled)
            game.Butpress.PerformClick()
            Assert.Equal("Number of hits = 1 ", game.lblhits.Text)

            AssertJumpsThenEnds(game.Butpress, game.Butstart, game.Timer1, game.Timer2)

            ' The level is read again at the next Start: the second level gives 1000 ms, and the
            ' hit count begins again at 1.
            levels.RadioButton2.Checked = True
            game.Butstart.PerformClick()
            Assert.Equal(1000, game.Timer1.Interval)
            game.Butpress.PerformClick()
            Assert.Equal("Number of hits = 1 ", game.lblhits.Text)
        Finally
            ' Closing both forms in Finally still runs when an assertion fails, so no window stays
            ' open for later tests.
            game.Close()
            levels.Close()
        End Try
    End Sub
End Class
