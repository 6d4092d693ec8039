''' <summary>
''' Fills the EtatDotation2 table on load, then refreshes the report so it shows those rows.
''' </summary>
Public Class FDot2

    Private Sub FDot2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.EtatDotation2TableAdapter.Fill(Me.ChangeGDataSet.EtatDotation2)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
