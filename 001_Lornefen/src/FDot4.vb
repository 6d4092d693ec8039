''' <summary>
''' Fills the EtatDotation4 table on load, then refreshes the report so it shows those rows.
''' </summary>
Public Class FDot4

    Private Sub FDot4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.EtatDotation4TableAdapter.Fill(Me.ChangeGDataSet.EtatDotation4)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
