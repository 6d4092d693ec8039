''' <summary>
''' The bank sales of the period that FArchi.bnkA copies into TmpBanque.
''' </summary>
Public Class FBnkMP

    Private Sub FBnkMP_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.TmpBanqueTableAdapter.Fill(Me.ChangeGDataSet.TmpBanque)
        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
