''' <summary>
''' Loads the Tmpachat table into ChangeGDataSet and refreshes ReportViewer1 when the form loads,
''' also resetting the shared counters nb and nb1 to zero; its other handlers do nothing.
''' </summary>
Public Class FPvente

    Private Sub FPV_Activated(sender As Object, e As EventArgs)

        If nb1 = 0 Then

        End If


    End Sub



    Private Sub FPV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TmpAchatTableAdapter.Fill(Me.ChangeGDataSet.Tmpachat)
        nb = 0
        nb1 = 0
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick


    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
