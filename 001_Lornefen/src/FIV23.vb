''' <summary>
''' Fills the Tmpvente table of ChangeGDataSet through its adapter on load, then refreshes
''' ReportViewer1 to display it.
''' </summary>
Public Class FIV23
    Dim op As Object = 0
    Private Sub FIV23_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated

    End Sub

    Private Sub FIV23_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Me.TmpventeTableAdapter.Fill(Me.ChangeGDataSet.Tmpvente)

        Me.ReportViewer1.RefreshReport
    End Sub
End Class
