' Rebuilds the monthly sales report table for one month of the current year. StatV loads that
' month's sales with Err false from vente, deletes every stored row of RelMensuelVent and saves
' that, then sums sale amounts into numbered slots of a work array. One new report row is filled
' from those slots by column position and from the form's establishment fields, then added and
' saved. Both saves rely on an OleDbCommandBuilder deriving the delete and insert commands from
' the select query on the shared connection cnx.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Partial Public Class FRelevM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' mm must convert to an integer; a value matching no month of dateO gives no sales and a
    ''' report row of zero totals.
    ''' </summary>
    Public Sub StatV(ByVal mm As Object)
        Dim row, i As Integer
        ' Only first index 0 is used; slots 1 to 40 map one-to-one onto report columns 1 to 40.
        Dim tabst(6, 40)
        xmois1 = mm
        FMenu.tmpA()
        ' OleDb placeholders are positional, so the parameters must be added in this order, month
        ' then year; their names are not used for matching.
        sql = "select * from vente where (month(dateO)=?) and (year(dateO)=?)  and Err=false "
        cmd1 = New OleDb.OleDbCommand(sql)
        cmd1.Parameters.AddWithValue("@mois", CInt(xmois1))
        cmd1.Parameters.AddWithValue("@an", Year(Today))
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "vente")
        dtt1 = dts1.Tables("vente")
        nb1 = dtt1.Rows.Count
        sql = "select * from RelMensuelVent"
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "RelMensuelVent")
        dtt = dts.Tables("RelMensuelVent")
        nb = dtt.Rows.Count
        Dim mymy As Object
        ' Rows loaded by Fill are Unchanged, so Delete only marks them Deleted and leaves them in
        ' the collection, keeping the indexes valid while looping forward.
        For mymy = 0 To nb - 1
            dtt.Rows(mymy).Delete()
        Next
        cmdb = New OleDbCommandBuilder(dta)
        ' Saving the deletions before the new row is added leaves the table holding only the row
        ' built by this call.
        dta.Update(dts, "RelMensuelVent")
        '*********************************
        xan = Year(Today)
        '*********************************
        'Initialisation des Cumuls 40 Lignes 
        On Error Resume Next
        ' Until On Error GoTo 0, a failing statement, such as adding a null amount, is skipped and
        ' leaves that total unchanged instead of stopping the report.
        For i = 4 To 40
            tabst(0, i) = 0
        Next i
        Dim lig As Object
        ' Sales with ordre 0 to 2 go into slots 4 to 6, ordre 3 to 16 into slot ordre+17, and each
        ' matched sale adds its ContreValDH to slot 7; other ordre values are ignored. Example:
        ' ordre 0 amount 100 worth 1000 plus ordre 5 amount 50 worth 500 gives slot 4 = 100, slot
        ' 22 = 50, slot 7 = 1500.
        For lig = 0 To nb1 - 1
            xordre = dtt1.Rows(lig).Item("ordre")
            Select Case xordre
                Case 0
                    tabst(0, 4) = tabst(0, 4) + dtt1.Rows(lig).Item("MontantVendu")
                    tabst(0, 7) = tabst(0, 7) + dtt1.Rows(lig).Item("ContreValDH")
                Case 1
                    tabst(0, 5) = tabst(0, 5) + dtt1.Rows(lig).Item("MontantVendu")
                    tabst(0, 7) = tabst(0, 7) + dtt1.Rows(lig).Item("ContreValDH")
                Case 2
                    tabst(0, 6) = tabst(0, 6) + dtt1.Rows(lig).Item("MontantVendu")
                    tabst(0, 7) = tabst(0, 7) + dtt1.Rows(lig).Item("ContreValDH")
                Case 3
                    tabst(0, 20) = tabst(0, 20) + dtt1.Rows(lig).Item("MontantVendu")
                    tabst(0, 7) = tabst(0, 7) + dtt1.Rows(lig).Item("ContreValDH")
                Case 4
                    tabst(0, 21) = tabst(0, 21) + dtt1.Rows(lig).Item("MontantVendu")
                    tabst(0, 7) = tabst(0, 7) + dtt1.Rows(lig).Item("ContreValDH")
                Case 5
                    tabst(0, 22) = tabst(0, 22) + dtt1.Rows(lig).Item("MontantVendu")
                    tabst(0, 7) = tabst(0, 7) + dtt1.Rows(lig).Item("ContreValDH")
                Case 6
                    tabst(0, 23) = tabst(0, 23) + dtt1.Rows(lig).Item("MontantVendu")
                    tabst(0, 7) = tabst(0, 7) + dtt1.Rows(lig).Item("ContreValDH")
                Case 7
                    tabst(0, 24) = tabst(0, 24) + dtt1.Rows(lig).Item("MontantVendu")
                    tabst(0, 7) = tabst(0, 7) + dtt1.Rows(lig).Item("ContreValDH")
                Case 8
                    tabst(0, 25) = tabst(0, 25) + dtt1.Rows(lig).Item("MontantVendu")
                    tabst(0, 7) = tabst(0, 7) + dtt1.Rows(lig).Item("ContreValDH")
                Case 9
                    tabst(0, 26) = tabst(0, 26) + dtt1.Rows(lig).Item("MontantVendu")
                    tabst(0, 7) = tabst(0, 7) + dtt1.Rows(lig).Item("ContreValDH")
                Case 10
                    tabst(0, 27) = tabst(0, 27) + dtt1.Rows(lig).Item("MontantVendu")
                    tabst(0, 7) = tabst(0, 7) + dtt1.Rows(lig).Item("ContreValDH")
                Case 11
                    tabst(0, 28) = tabst(0, 28) + dtt1.Rows(lig).Item("MontantVendu")
                    tabst(0, 7) = tabst(0, 7) + dtt1.Rows(lig).Item("ContreValDH")
                Case 12
                    tabst(0, 29) = tabst(0, 29) + dtt1.Rows(lig).Item("MontantVendu")
                    tabst(0, 7) = tabst(0, 7) + dtt1.Rows(lig).Item("ContreValDH")
                Case 13
                    tabst(0, 30) = tabst(0, 30) + dtt1.Rows(lig).Item("MontantVendu")
                    tabst(0, 7) = tabst(0, 7) + dtt1.Rows(lig).Item("ContreValDH")
                Case 14
                    tabst(0, 31) = tabst(0, 31) + dtt1.Rows(lig).Item("MontantVendu")
                    tabst(0, 7) = tabst(0, 7) + dtt1.Rows(lig).Item("ContreValDH")
                Case 15
                    tabst(0, 32) = tabst(0, 32) + dtt1.Rows(lig).Item("MontantVendu")
                    tabst(0, 7) = tabst(0, 7) + dtt1.Rows(lig).Item("ContreValDH")
                Case 16
                    tabst(0, 33) = tabst(0, 33) + dtt1.Rows(lig).Item("MontantVendu")
                    tabst(0, 7) = tabst(0, 7) + dtt1.Rows(lig).Item("ContreValDH")
            End Select
        Next lig
        ' Normal error handling resumes here, so failures while writing the report row raise
        ' instead of being skipped.
        On Error GoTo 0
        '*********************************
        dtr = dts.Tables("RelMensuelVent").NewRow

        row = 0
        ' Slots 1 to 3 lie outside the zeroed range and are set here; slots 14 and 19 replace
        ' their initial zero.
        tabst(0, 1) = Today
        tabst(0, 2) = xmois1
        tabst(0, 3) = xcédant


        tabst(0, 14) = 100
        tabst(0, 19) = " > Touristes étrangers"

        '*********************************
        For row = 1 To 40
            ' Assignment is by column ordinal, so RelMensuelVent needs at least 41 columns ordered
            ' like the slots; column 0 is not set here.
            dtr(row) = tabst(0, row)
        Next row

        dtr("NomEtab") = xEtablis
        dtr("AdressEtab") = AdressEtab
        dtr("NumAutorise") = codEtablis
        dtr("VilleEtab") = xvilleE
        dtr("Tél") = xTel
        dtr("Fax") = xFax
        dtr("RC") = xRC
        dtr("IF") = xIF
        dtr("ICE") = xICE
        dtr("CNSS") = xCNSS
        dtr("patente") = xPatente
        dtr("Compte") = xCompte
        dtr("Capital") = XCapital
        '***********************************
        dts.Tables("RelMensuelVent").Rows.Add(dtr)
        ' Update sends the insert for the added row, using commands generated from the adapter's
        ' select query.
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "RelMensuelVent")
        '------------------------------
    End Sub

End Class
