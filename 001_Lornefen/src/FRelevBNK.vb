''' <summary>
''' Loading fills ReleveBnk first, then refreshes ReportViewer1, so the report shows the rows as
''' loaded.
''' </summary>
Public Class FRelevBNK

    Private Sub FRelevBNK_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ReleveBnkTableAdapter.Fill(Me.ChangeGDataSet.ReleveBnk)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
