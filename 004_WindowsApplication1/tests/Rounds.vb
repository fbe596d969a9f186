Imports System.Windows.Forms
Imports Xunit

' Shared with 006's tests, which link this file: both games run their rounds the same way.
Module Rounds

    ' Lets the form's timers fire until the condition holds, for at most ten seconds.
    Private Sub PumpUntil(ByVal done As Func(Of Boolean))
        Dim limit As DateTime = DateTime.Now.AddSeconds(10)
        Do Until done() OrElse DateTime.Now > limit
            Application.DoEvents()
        Loop
    End Sub

    ' With short intervals, checks that the jump timer moves the press button and that the round
    ' timer then ends the round: press disabled, start enabled again.
    Sub AssertJumpsThenEnds(ByVal press As Button, ByVal start As Button, ByVal jumps As Timer, ByVal round As Timer)
        Dim before As Drawing.Point = press.Location
        jumps.Interval = 20
        PumpUntil(Function() press.Location <> before)
        Assert.NotEqual(before, press.Location)

        round.Interval = 20
        PumpUntil(Function() start.Enabled)
        Assert.True(start.Enabled)
        Assert.False(press.Enabled)
    End Sub
End Module
