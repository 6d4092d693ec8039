''' <summary>
''' Fills the AchatErr table of ChangeGDataSet when the form loads, then refreshes ReportViewer1 so
''' the report shows the freshly loaded rows.
''' </summary>
Public Class FConsErrA

    Private Sub FConsErrA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.AchatErrTableAdapter.Fill(Me.ChangeGDataSet.AchatErr)
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub ReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
