''' <summary>
''' Totals of the day's journal per currency: the tmpD rows that totJrln (FMenu) rebuilds before
''' BJournal shows this form.
''' </summary>
Public Class FtotJ

    Private Sub FtotJ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.tmpDTableAdapter.Fill(Me.ChangeGDataSet.tmpD)
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub FtotJ_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' A journal asked again while the form is open shows the new totals.
        Me.tmpDTableAdapter.Fill(Me.ChangeGDataSet.tmpD)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
