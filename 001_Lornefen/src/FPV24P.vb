''' <summary>
''' Loads the Tmpvente rows into the data set when the form opens, then refreshes the report so it
''' shows them.
''' </summary>
Public Class FPV24P

    Private Sub FPV24P_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TmpventeTableAdapter.Fill(Me.ChangeGDataSet.Tmpvente)

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
