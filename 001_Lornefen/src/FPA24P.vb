Public Class FPA24P

    ''' <summary>
    ''' Fill must run before RefreshReport so the report shows the current Tmpachat rows.
    ''' </summary>
    Private Sub FPA24P_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Me.TmpachatTableAdapter.Fill(Me.ChangeGDataSet.Tmpachat)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
