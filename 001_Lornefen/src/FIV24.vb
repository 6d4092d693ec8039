''' <summary>
''' On load, fills ChangeGDataSet's Tmpvente table through its table adapter, then refreshes the
''' report viewer only after the fill.
''' </summary>
Public Class FIV24

    Private Sub FJ23_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TmpventeTableAdapter.Fill(Me.ChangeGDataSet.Tmpvente)

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
