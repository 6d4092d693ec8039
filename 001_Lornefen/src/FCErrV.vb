''' <summary>
''' On load, fills the Vente table first so the refreshed report shows its rows.
''' </summary>
Public Class FCErrV

    Private Sub FCErrV_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.VenteTableAdapter.Fill(Me.ChangeGDataSet.Vente)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
