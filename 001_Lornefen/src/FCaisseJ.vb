Imports System.Data.OleDb

''' <summary>
''' The day's till per currency: the Devise rows (opening cash CaisseIni, the day's AchatJ and
''' VenteJ, cash in hand Caisse) in ordre order. Read on Load and again each time the form comes
''' forward.
''' </summary>
Public Class FCaisseJ
    Dim dtsC As New DataSet

    Private Sub FCaisseJ_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load, Me.Activated
        Dim cmdC As New OleDbCommand("select * from devise order by ordre")
        Dim dtaC As New OleDbDataAdapter(cmdC)
        cmdC.Connection = cnx
        dtsC.Clear()
        dtaC.Fill(dtsC, "Devise")
        DataGridView1.DataSource = dtsC.Tables("Devise")
    End Sub
End Class
