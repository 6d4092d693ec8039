''' <summary>
''' Loading fills ChangeGDataSet's Recap table, then refreshes ReportViewer1 so it renders those
''' rows.
''' </summary>
Public Class FRecap

    Private Sub FRecap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RecapTableAdapter.Fill(Me.ChangeGDataSet.Recap)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
