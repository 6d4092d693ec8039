' Shows a report built from the Tmpvente table. The form refills that table through its table
' adapter and refreshes the viewer both when it loads and whenever it is activated.
Imports Microsoft.Reporting.WinForms
Public Class FAa

    ''' <summary>
    ''' Refilling on each activation shows any rows written to Tmpvente while another window had
    ''' focus.
    ''' </summary>
    Private Sub FAa_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        TmpventeTableAdapter.Fill(ChangeGDataSet.Tmpvente)
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub FAa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TmpventeTableAdapter.Fill(ChangeGDataSet.Tmpvente)
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub ReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
