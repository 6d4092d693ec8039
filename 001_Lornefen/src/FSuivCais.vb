Imports System.Data.OleDb

''' <summary>
''' The till's history: the C30j snapshots (one row per day, and the 17:00 one of FMenu.Timer2),
''' one column per currency in Devise ordre order.
''' </summary>
Public Class FSuivCais
    Dim dtsC As New DataSet

    Private Sub FSuivCais_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load, Me.Activated
        Dim cmdC As New OleDbCommand("select * from C30j order by DateO, Heure")
        Dim dtaC As New OleDbDataAdapter(cmdC)
        cmdC.Connection = cnx
        dtsC.Clear()
        dtaC.Fill(dtsC, "C30j")
        DataGridView1.DataSource = dtsC.Tables("C30j")
    End Sub
End Class
