' Copies data from the Jet database ChangeGA19.mdb into ChangeGN19.mdb, both in the program
' folder, when Button1 is clicked. RempliDD opens both connections through con1 and con2, then
' handles each table the same way: it fills the source table into dts1 over cnx and the target
' table into dts2 over cnx1, changes dts2, and writes it back through dta2. Nbre and devise are
' overwritten in place. Achat, Vente, Banque and Client are emptied and then refilled. The
' connections, adapters, datasets and counters are fields declared outside this file and are
' reused from one table to the next.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports ICSharpCode.SharpZipLib.Zip
Public Class F1G
    ''' <summary>
    ''' Opens the source database in the startup folder and keeps the open connection in cnx, which
    ''' every source command uses.
    ''' </summary>
    Sub con1()
        conn = "provider = microsoft.jet.oledb.4.0 ; data source = " & Application.StartupPath & "\ChangeGA19.mdb;"
        cnx = New OleDbConnection
        cnx.ConnectionString = conn
        cnx.Open()
    End Sub
    ''' <summary>
    ''' Opens the target database and keeps it in cnx1. It must already be open before
    ''' BeginTransaction is called further down.
    ''' </summary>
    Sub con2()
        conn1 = "provider = microsoft.jet.oledb.4.0 ; data source = " & Application.StartupPath & "\ChangeGN19.mdb;"
        cnx1 = New OleDbConnection
        cnx1.ConnectionString = conn1
        cnx1.Open()
    End Sub
    Sub RempliDD()
        Dim j, i0 As Integer
        Dim tr As OleDbTransaction
        i0 = 0
        Try
        Call con1()
        Call con2()


        '***  NbreA N vente NBreBnk
        sql = "select * from Nbre "
        ' Fill adds rows to any table of the same name that already exists, so the dataset is
        ' cleared first to drop rows left from an earlier table.
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Nbre")
        dtt1 = dts1.Tables("Nbre")
        sql = "select * from Nbre "
        dts2.Clear()
        cmd2 = New OleDbCommand(sql)
        dta2 = New OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx1
        dta2.Fill(dts2, "Nbre")
        dtt2 = dts2.Tables("Nbre")
        ' Only the first row of Nbre is copied, and only these four fields. Both Nbre tables must
        ' hold at least one row, or Rows(0) throws.
        dtt2.Rows(0)("nachat") = dtt1.Rows(0)("nachat")
        dtt2.Rows(0)("nvente") = dtt1.Rows(0)("nvente")
        dtt2.Rows(0)("NbreBnk") = dtt1.Rows(0)("NbreBnk")
        dtt2.Rows(0)("DateInit") = dtt1.Rows(0)("DateInit")
        ' The command builder writes the UPDATE, INSERT and DELETE statements from dta2's select
        ' command, so it needs key information for the target table.
        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Nbre")

        '***  ACHAT
        sql = "select * from Achat "
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        n1 = dtt1.Rows.Count
        sql = "select * from Achat "
        dts2.Clear()
        cmd2 = New OleDbCommand(sql)
        dta2 = New OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx1
        dta2.Fill(dts2, "Achat")
        dtt2 = dts2.Tables("Achat")
        n2 = dtt2.Rows.Count

        ' Delete only marks each unchanged row as Deleted and leaves it in the collection, so
        ' indexing by i2 stays valid through the loop. The Update call that follows sends one
        ' DELETE for each marked row.
        For i2 = 0 To n2 - 1
            dtt2.Rows(i2).Delete()
        Next

        ' The transaction is set on cmd2, the adapter's select command, so that the statements the
        ' builder generates run inside it. Deleting and re-inserting then commit together.
        tr = cnx1.BeginTransaction()
        cmd2.Transaction = tr
        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Achat")


        ' Columns 1 to 39 are copied and column 0 is left at the new row's default. For example,
        ' with 5 target rows and 3 source rows, 5 DELETEs and then 3 INSERTs are sent before the
        ' commit.
        For i1 = 0 To n1 - 1
            dtr = dts2.Tables("Achat").NewRow()
            For j = 1 To 39
                dtr(j) = dtt1.Rows(i1)(j)
            Next
            dts2.Tables("Achat").Rows.Add(dtr)
        Next

        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Achat")
        tr.Commit()

        '****** Vente

        sql = "select * from Vente "
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Vente")
        dtt1 = dts1.Tables("Vente")
        n1 = dtt1.Rows.Count

        sql = "select * from Vente "
        dts2.Clear()
        cmd2 = New OleDbCommand(sql)
        dta2 = New OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx1
        dta2.Fill(dts2, "Vente")
        dtt2 = dts2.Tables("Vente")
        n2 = dtt2.Rows.Count
        For i2 = 0 To n2 - 1
            dtt2.Rows(i2).Delete()
        Next

        tr = cnx1.BeginTransaction()
        cmd2.Transaction = tr
        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Vente")

        For i1 = 0 To n1 - 1
            dtr = dts2.Tables("Vente").NewRow()
            For j = 1 To 39
                dtr(j) = dtt1.Rows(i1)(j)
            Next
            dts2.Tables("Vente").Rows.Add(dtr)
        Next

        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Vente")
        tr.Commit()

        '****** Banque

        sql = "select * from Banque "
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Banque")
        dtt1 = dts1.Tables("Banque")
        n1 = dtt1.Rows.Count

        sql = "select * from Banque "
        dts2.Clear()
        cmd2 = New OleDbCommand(sql)
        dta2 = New OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx1
        dta2.Fill(dts2, "Banque")
        dtt2 = dts2.Tables("Banque")
        n2 = dtt2.Rows.Count

        For i2 = 0 To n2 - 1
            dtt2.Rows(i2).Delete()
        Next

        tr = cnx1.BeginTransaction()
        cmd2.Transaction = tr
        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Banque")

        For i1 = 0 To n1 - 1
            dtr = dts2.Tables("Banque").NewRow()
            ' Banque rows carry columns 1 to 25. Client, further down, copies 1 to 19.
            For j = 1 To 25
                dtr(j) = dtt1.Rows(i1)(j)
            Next
            dts2.Tables("Banque").Rows.Add(dtr)
        Next

        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Banque")
        tr.Commit()

        '****** Client

        sql = "select * from Client "
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Client")
        dtt1 = dts1.Tables("Client")
        n1 = dtt1.Rows.Count

        sql = "select * from Client "
        dts2.Clear()
        cmd2 = New OleDbCommand(sql)
        dta2 = New OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx1
        dta2.Fill(dts2, "Client")
        dtt2 = dts2.Tables("Client")
        n2 = dtt2.Rows.Count

        For i2 = 0 To n2 - 1
            dtt2.Rows(i2).Delete()
        Next

        tr = cnx1.BeginTransaction()
        cmd2.Transaction = tr
        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Client")

        For i1 = 0 To n1 - 1
            dtr = dts2.Tables("Client").NewRow()
            For j = 1 To 19
                dtr(j) = dtt1.Rows(i1)(j)
            Next
            dts2.Tables("Client").Rows.Add(dtr)
        Next

        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Client")
        tr.Commit()

        '****** Dévise

        sql = "select * from devise "
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "devise")
        dtt1 = dts1.Tables("devise")
        n1 = dtt1.Rows.Count

        sql = "select * from devise "
        dts2.Clear()
        cmd2 = New OleDbCommand(sql)
        dta2 = New OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx1
        dta2.Fill(dts2, "devise")
        dtt2 = dts2.Tables("devise")
        n2 = dtt2.Rows.Count

        ' Devise rows are overwritten in place, with source row i going to target row i. If the
        ' source has 4 rows and the target 6, target rows 0 to 3 change and rows 4 and 5 stay as
        ' they are. A target with fewer rows than the source throws.
        For i = 0 To n1 - 1
            For j = 1 To 21
                dtt2.Rows(i)(j) = dtt1.Rows(i)(j)
            Next
        Next

        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "devise")
        MsgBox("ok")
        End
        Finally
            If cnx IsNot Nothing Then cnx.Close()
            If cnx1 IsNot Nothing Then cnx1.Close()
        End Try

    End Sub
    Private Sub F1G_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Runs the whole copy. When it succeeds, RempliDD ends the application itself.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        RempliDD()
        Enabled = False
    End Sub
End Class
