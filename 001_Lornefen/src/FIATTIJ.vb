Imports System.Data.OleDb
''' <summary>
''' Les cours que "Attijari" vient d'enregistrer dans Attija.
''' </summary>
Public Class FIATTIJ
    Dim dtsP As New DataSet

    ''' <summary>
    ''' Handling Activated as well as Load reloads Attija, in Ordre order, each time the form
    ''' regains focus.
    ''' </summary>
    Private Sub FIATTIJ_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load, Me.Activated
        sql = "select * from Attija order by Ordre"
        ' Clearing first keeps repeated loads from appending duplicate rows.
        dtsP.Clear()
        Dim cmdP As New OleDbCommand(sql)
        Dim dtaP As New OleDbDataAdapter(cmdP)
        cmdP.Connection = cnx
        dtaP.Fill(dtsP, "Attija")
        DataGridView1.DataSource = dtsP.Tables("Attija")
    End Sub
End Class
