Public Class FJournal23

    Private Sub FJournal23_Activated(sender As Object, e As EventArgs) Handles Me.Activated

    End Sub

    Private Sub FJournal23_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Same report as FJournal, filled into the ChangeGDataSet held by the field ChangeGDataSet1.
        Me.TmpachatTableAdapter.Fill(Me.ChangeGDataSet1.Tmpachat)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
