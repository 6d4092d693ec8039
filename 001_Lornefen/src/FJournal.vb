''' <summary>
''' On load, fills the Tmpachat table, then refreshes the report viewer afterwards.
''' </summary>
Public Class FJournal

    Private Sub FJournal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TmpachatTableAdapter.Fill(Me.ChangeGDataSet.Tmpachat)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
