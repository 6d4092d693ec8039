''' <summary>
''' Loading fills RelMensuelVent first, then refreshes ReportViewer1, so the report renders the rows
''' just loaded.
''' </summary>
Public Class FRelVP

    Private Sub FRelVP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RelMensuelVentTableAdapter.Fill(Me.ChangeGDataSet.RelMensuelVent)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
