''' <summary>
''' Runs a 15-second click game: Start resets the hit count and enables both timers, Timer1 keeps
''' jumping the press button to a random spot, each press adds a hit, and Timer2's first tick stops
''' both timers and re-enables Start.
''' </summary>
Public Class Form2
    Dim hits As Integer = 0
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Interval = 1000
        Timer2.Interval = 15000
        Timer1.Enabled = False
        Timer2.Enabled = False
        Butpress.Enabled = False

    End Sub

    Private Sub Butstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butstart.Click
        ' Reads Form1's default instance, so a checked RadioButton1 there means one move every 2
        ' seconds.
        If Form1.RadioButton1.Checked Then
            Timer1.Interval = 2000
        Else
            Timer1.Interval = 1000
        End If
        hits = 0
        lblhits.Text = Format(hits, "Number of hits = # ")
        Timer1.Enabled = True
        Timer2.Enabled = True
        Butpress.Enabled = True
        Butstart.Enabled = False
    End Sub

    Private Sub Butpress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butpress.Click
        hits = hits + 1
        lblhits.Text = Format(hits, "Number of hits = # ")
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer1.Enabled = False
        Timer2.Enabled = False
        Butpress.Enabled = False
        Butstart.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Randomize()
        ' Rnd is in [0,1), so each coordinate falls between 0 and 200 pixels, e.g. 0.4 gives 80.
        Butpress.Left = 200 * Rnd()
        Butpress.Top = 200 * Rnd()

    End Sub
End Class
