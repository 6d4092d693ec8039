''' <summary>
''' Fills the Tmpachat table when the form loads, then uses Timer1 ticks counted in nb to send the
''' form's image to the printer once. After the form is printed, nb1 holds the final count.
''' Finishing a resize prints the form again.
''' </summary>
Public Class FFF5

    Private Sub FFF5_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated
        If nb1 = 0 Then
        End If

    End Sub

    Private Sub FFF5_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Me.TmpachatTableAdapter.Fill(Me.ChangeGDataSet.Tmpachat)
        ' Resetting both counters before starting the timer makes each load print after the same
        ' number of ticks.
        nb = 0
        nb1 = 0
        Me.Timer1.Enabled = True
        Me.Timer1.Start()

    End Sub

    Private Sub ReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Because nb starts at 0 and is incremented after this check, printing happens on the
        ' eighth tick.
        If nb = 7 Then
            Me.PrintForm1.Form = Me
            Me.PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPrinter

            Me.PrintForm1.Print()

            Me.Timer1.Enabled = False
            Me.Timer1.Stop()
            ' nb1 becomes 7 once the timed print has run.
            nb1 = nb
        End If
        nb = nb + 1


    End Sub

    ''' <summary>
    ''' Prints straight away on every finished resize, whether or not the timer is running.
    ''' </summary>
    Private Sub FFF5_ResizeEnd(sender As Object, e As System.EventArgs) Handles MyBase.ResizeEnd
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.Print()
    End Sub
End Class
