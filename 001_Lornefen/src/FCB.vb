Imports System.Data.OleDb
''' <summary>
''' Les cours que "Autres" vient d'enregistrer dans CoursJ18 de Coursj.mdb.
''' </summary>
Public Class FCB
    ''' <summary>
    ''' Kept across calls, so each load clears it before filling and the grid never shows the rows
    ''' twice.
    ''' </summary>
    Dim dtsP As New DataSet

    Private Sub FCB_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load, Me.Activated
        ' Opens its own connection to Coursj.mdb in the startup folder, apart from cnx, and closes
        ' it right after the fill.
        Dim cnxP As New OleDbConnection("provider = microsoft.jet.oledb.4.0 ; data source = " & Application.StartupPath & "\Coursj.mdb;")
        cnxP.Open()
        sql = "select * from CoursJ18 order by Ordre"
        dtsP.Clear()
        Dim cmdP As New OleDbCommand(sql)
        Dim dtaP As New OleDbDataAdapter(cmdP)
        cmdP.Connection = cnxP
        dtaP.Fill(dtsP, "CoursJ18")
        cnxP.Close()
        DataGridView1.DataSource = dtsP.Tables("CoursJ18")
    End Sub
End Class
