''' <summary>
''' The month's sale list that FConsV puts in tmpvente ("Imprimer").
''' </summary>
Public Class FCVP

    Private Sub FCVP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TmpventeTableAdapter.Fill(Me.ChangeGDataSet.Tmpvente)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
