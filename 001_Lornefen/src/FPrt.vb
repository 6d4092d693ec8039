Imports System.Data.OleDb
''' <summary>
''' Les cours du jour que "BKAM" vient d'enregistrer dans CoursJ.
''' </summary>
Public Class FPrt
    Dim dtsP As New DataSet

    Private Sub FPrt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load, Me.Activated
        sql = "select * from CoursJ order by ordre"
        dtsP.Clear()
        Dim cmdP As New OleDbCommand(sql)
        Dim dtaP As New OleDbDataAdapter(cmdP)
        cmdP.Connection = cnx
        dtaP.Fill(dtsP, "CoursJ")
        DataGridView1.DataSource = dtsP.Tables("CoursJ")
    End Sub
End Class
