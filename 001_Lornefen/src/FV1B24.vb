''' <summary>
''' On form load, fills the dataset's Tmpvente table through its table adapter, then refreshes the
''' report viewer once that data is loaded.
''' </summary>
Public Class FV1B24

    Private Sub FV1B24_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TmpventeTableAdapter.Fill(Me.ChangeGDataSet.Tmpvente)

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
