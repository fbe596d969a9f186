''' <summary>
''' A timed clicking game: Start resets the hit count, seeds the random generator and turns on both
''' timers and the target button. Each Timer1 tick moves the button to a random spot and beeps. The
''' first Timer2 tick ends the round and re-enables Start.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Clicks counted in the current round; only Start resets it.
    ''' </summary>
    Dim hits As Integer = 0

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The game stays idle until Start, so the button can't be clicked or moved.
        Timer1.Enabled = False
        Timer2.Enabled = False
        Butpress.Enabled = False
    End Sub

    Private Sub Butpress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butpress.Click
        hits = hits + 1
        lblhits.Text = Format(hits, "the hatis = #")
    End Sub

    Private Sub Butstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butstart.Click
        Randomize()
        hits = 0
        lblhits.Text = Format(hits, "the hatis = #")
        Timer1.Enabled = True
        Timer2.Enabled = True
        Butpress.Enabled = True
        Butstart.Enabled = False
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Turning Timer2 off here lets it fire once per round.
        Timer1.Enabled = False
        Timer2.Enabled = False
        Butpress.Enabled = False
        Butstart.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Rnd gives a value from 0 up to but not including 1, so each offset is 0–200 pixels; 0.4
        ' gives 80.
        Butpress.Left = CInt(200 * Rnd())
        Butpress.Top = CInt(200 * Rnd())
        Beep()
    End Sub
End Class
