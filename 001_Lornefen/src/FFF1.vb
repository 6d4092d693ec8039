' Fills the ChangeGDataSet Tmpachat table through TmpachatTableAdapter when the form loads. Its
' Activated and Button1 handlers are empty, so loading is its only work.
Partial Public Class FFF1

    Private Sub FFF1_Activated(sender As System.Object, e As System.EventArgs) Handles Me.Activated

    End Sub

    Private Sub FFF1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.TmpachatTableAdapter.Fill(Me.ChangeGDataSet.Tmpachat)

    End Sub


    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

    End Sub
    
End Class
