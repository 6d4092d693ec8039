''' <summary>
''' Loading fills RelMensuelAch first, then refreshes ReportViewer1, so the report renders the rows
''' just loaded.
''' </summary>
Public Class FRelAP

    Private Sub FRelAP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RelMensuelAchTableAdapter.Fill(Me.ChangeGDataSet.RelMensuelAch)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
