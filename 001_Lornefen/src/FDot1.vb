''' <summary>
''' Fills the EtatDotation1 table on load, then refreshes the report so it shows those rows.
''' </summary>
Public Class FDot1

    Private Sub FDot1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.EtatDotation1TableAdapter.Fill(Me.ChangeGDataSet.EtatDotation1)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
