''' <summary>
''' Fills the EtatDotation3 table on load, then refreshes the report so it shows those rows.
''' </summary>
Public Class FDot3

    Private Sub FDot3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.EtatDotation3TableAdapter.Fill(Me.ChangeGDataSet.EtatDotation3)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
