''' <summary>
''' Renders the report in ReportViewer1 as soon as this loads.
''' </summary>
Public Class FEtabG

    Private Sub FEtabG_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The report is processed only once this refresh is called.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
