''' <summary>
''' The commissions of the period day by day, one TmpBanque row a day as FArchi.com25 writes it.
''' </summary>
Public Class FCommisDet

    Private Sub FCommisDet_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.TmpBanqueTableAdapter.Fill(Me.ChangeGDataSet.TmpBanque)
        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
