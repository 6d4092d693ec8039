''' <summary>
''' Loads the Tmpachat table of ChangeGDataSet through its table adapter, then refreshes the report
''' viewer so it shows those rows.
''' </summary>
Public Class FPAch
    Private Sub FPAch_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.TmpAchatTableAdapter.Fill(ChangeGDataSet.Tmpachat)

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub ReportViewer1_Load(sender As System.Object, e As System.EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
