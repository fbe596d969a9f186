Imports System.Windows.Forms

' Shared with 006's tests, which link this file.
Module Pumping

    ' Lets the form's timers fire until the condition holds, for at most ten seconds.
    Sub PumpUntil(ByVal done As Func(Of Boolean))
        Dim limit As DateTime = DateTime.Now.AddSeconds(10)
        Do Until done() OrElse DateTime.Now > limit
            Application.DoEvents()
        Loop
    End Sub
End Module
