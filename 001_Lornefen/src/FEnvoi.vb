Public Class FEnvoi

    ''' <summary>
    ''' Moves the caption 10 px to the left on each tick, and brings it back to the right edge once
    ''' it reaches the left.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label1.Left = Label1.Left - 10
        If Label1.Left < 10 Then Label1.Left = 740
    End Sub
End Class
