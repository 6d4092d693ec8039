' Recalculates stored currency-desk figures by loading the Devise table and the Achat, vente and
' Banque tables into module-level data sets over OLE DB, changing rows in memory and writing them
' back through the adapters. verifOrd stamps each purchase row with its currency's order, code and
' amount-times-rate value. VerifCaisse and verifCaisseAnuelle add up each currency's movements for
' today or for the current year and store a new cash balance on that currency's Devise row. All
' three read the first 16 Devise rows by position. They share the public arrays and scalars below,
' so each call overwrites what the previous one left there.
Imports System.Data.OleDb

Partial Module Module1
    ''' <summary>
    ''' xordre and xcode are module fields, so within verifOrd's loop they carry over from one
    ''' purchase row to the next whenever a currency finds no match.
    ''' </summary>
    Public n1, xordre As Object
    Public xdevise As String
    ''' <summary>
    ''' Declared with upper bound 16, each array has 17 slots, but the procedures only use indexes 0
    ''' to 15.
    ''' </summary>
    Public tabCrsA(16), tabCrsV(16), tabCrsB(16) As Object
    Public xcode As String
    Public xmontant As Double
    Public tabDevise(16) As String
    ''' <summary>
    ''' Fills Ordre, CodeD, Caisse and ContreValDH on every Achat row from the matching Devise row,
    ''' then saves the whole Achat table.
    ''' </summary>
    Public Sub verifOrd()
        Dim t1(15) As Object
        ' Any failing statement is skipped from here on. With fewer than 16 Devise rows, for
        ' example, the missing reads are passed over silently and the procedure carries on.
        On Error Resume Next
        sql = "select * from Devise order by ordre "
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")
        n1 = dtt1.Rows.Count
        ' Because the query sorts by ordre, tabDevise(I) holds the Utilisat code of the I-th
        ' currency in that order.
        For I = 0 To 16 - 1
            t1(I) = dtt1.Rows(I).Item("ordre")
            tabDevise(I) = dtt1.Rows(I).Item("Utilisat")
        Next
        sql = "select * from Achat"
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Achat")
        dtt = dts.Tables("Achat")
        nb = dtt.Rows.Count
        For i = 0 To nb - 1
            xdevise = dtt.Rows(i).Item("NatureDevise")
            For j = 0 To 16 - 1
                ' Currency names are compared after trimming. If no row matches, xordre and xcode
                ' keep the values found for the previous purchase row.
                If Trim(dtt1.Rows(j).Item("Devise")) = Trim(xdevise) Then
                    xordre = 0
                    xordre = dtt1.Rows(j).Item("ordre")
                    xcode = dtt1.Rows(j).Item("Utilisat")
                    Exit For
                End If
            Next
            dtt.Rows(i).Item("Caisse") = 0
            dtt.Rows(i).Item("CodeD") = xcode
            If xordre >= 0 Then dtt.Rows(i).Item("Ordre") = xordre
            dtt.Rows(i).Item("Ordre") = xordre
            ' For orders 6, 7, 8 and 14 the product is divided by 100. For example, 200 bought at
            ' 10.5 gives 2100 normally but 21 for order 6.
            If xordre <> 6 And xordre <> 7 And xordre <> 8 And xordre <> 14 Then
                dtt.Rows(i).Item("ContreValDH") = dtt.Rows(i).Item("MontantAcheté") * dtt.Rows(i).Item("CoursAppliqué")
            Else
                dtt.Rows(i).Item("ContreValDH") = dtt.Rows(i).Item("MontantAcheté") * dtt.Rows(i).Item("CoursAppliqué") / 100
            End If
        Next
        ' The command builder derives UPDATE statements from the SELECT text, so the table needs a
        ' key it can use, or the Update call fails.
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "Achat")
        MsgBox(" a oui")
    End Sub

    ''' <summary>
    ''' Builds today's purchase, sale and bank totals per currency code and stores AchatJ, VenteJ
    ''' and a new Caisse on each Devise row.
    ''' </summary>
    Sub VerifCaisse()
        ''' devise
        sql = "select * from Devise order by ordre "
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")
        n1 = dtt1.Rows.Count

        For i = 0 To 16 - 1
            tabDevise(i) = ""
        Next
        ' No error handler is active yet, so a Devise table with fewer than 16 rows raises an
        ' exception here.
        For i = 0 To 16 - 1
            tabDevise(i) = dtt1.Rows(i).Item("Utilisat")
        Next i

        sql = "select * from Achat"
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Achat")
        dtt = dts.Tables("Achat")
        nb = dtt.Rows.Count

        For i = 0 To 16 - 1
            tabCrsA(i) = 0
        Next

        For i = 0 To 16 - 1
            xmontant = 0
            xcode = tabDevise(i)
            For j = 0 To nb - 1
                ' Today has a midnight time part, so only rows whose DateO carries no time of day
                ' count as today's.
                If dtt.Rows(j).Item("CodeD") = xcode And dtt.Rows(j).Item("DateO") = Today Then
                    xmontant = xmontant + dtt.Rows(j).Item("MontantAcheté")
                End If
            Next j

            tabCrsA(i) = xmontant
        Next i


        sql = "select * from vente"
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "vente")
        dtt = dts.Tables("vente")
        nb = dtt.Rows.Count

        For i = 0 To 16 - 1
            tabCrsV(i) = 0
        Next
        For i = 0 To 16 - 1
            xmontant = 0
            xcode = tabDevise(i)
            For j = 0 To nb - 1
                If dtt.Rows(j).Item("CodeD") = xcode And dtt.Rows(j).Item("DateO") = Today Then
                    xmontant = xmontant + dtt.Rows(j).Item("MontantVendu")
                End If
            Next j

            tabCrsV(i) = xmontant
        Next i

        sql = "select * from Banque"
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Banque")
        dtt = dts.Tables("Banque")
        nb = dtt.Rows.Count
        For i = 0 To 16 - 1
            tabCrsB(i) = 0
        Next
        ' Bank rows are summed from their MontantVendu column and later subtracted from the
        ' balance, like sales.
        For i = 0 To 16 - 1
            xmontant = 0
            xcode = tabDevise(i)
            For j = 0 To nb - 1
                If dtt.Rows(j).Item("CodeD") = xcode And dtt.Rows(j).Item("DateO") = Today Then
                    xmontant = xmontant + dtt.Rows(j).Item("MontantVendu")
                End If
            Next j
            tabCrsB(i) = xmontant
        Next i


        ' From here each failing assignment is skipped, for instance when a CaisseIni value is
        ' null, and the remaining rows are still processed.
        On Error Resume Next
        For i = 0 To 16 - 1
            dtt1.Rows(i).Item("AchatJ") = tabCrsA(i)
            dtt1.Rows(i).Item("VenteJ") = tabCrsV(i)
            ' Example: CaisseIni 1000, purchases 300, sales 200 and bank 50 give a Caisse of 1050.
            dtt1.Rows(i).Item("Caisse") = dtt1.Rows(i).Item("CaisseIni") + tabCrsA(i) - tabCrsV(i) - tabCrsB(i)
        Next i

        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Devise")

        MsgBox("Caisse vérifié !")
    End Sub
    ''' <summary>
    ''' Works the same way as VerifCaisse but counts every row dated in the current calendar year.
    ''' </summary>
    Sub verifCaisseAnuelle()
        sql = "select * from Devise order by ordre "
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")
        n1 = dtt1.Rows.Count

        For i = 0 To 16 - 1
            tabDevise(i) = ""
        Next
        For i = 0 To 16 - 1
            tabDevise(i) = dtt1.Rows(i).Item("Utilisat")
        Next i

        sql = "select * from Achat"
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Achat")
        dtt = dts.Tables("Achat")
        nb = dtt.Rows.Count

        For i = 0 To 16 - 1
            tabCrsA(i) = 0
        Next
        For i = 0 To 16 - 1
            xmontant = 0
            xcode = tabDevise(i)
            For j = 0 To nb - 1
                ' Only the year of DateO is compared, so any time of day or month within the year
                ' matches.
                If dtt.Rows(j).Item("CodeD") = xcode And (Year(dtt.Rows(j).Item("DateO")) = Year(Today)) Then
                    xmontant = xmontant + dtt.Rows(j).Item("MontantAcheté")
                End If
            Next j
            tabCrsA(i) = xmontant
        Next i
        sql = "select * from vente"
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "vente")
        dtt = dts.Tables("vente")
        nb = dtt.Rows.Count

        For i = 0 To 16 - 1
            tabCrsV(i) = 0
        Next
        For i = 0 To 16 - 1
            xmontant = 0
            xcode = tabDevise(i)
            For j = 0 To nb - 1
                If dtt.Rows(j).Item("CodeD") = xcode And (Year(dtt.Rows(j).Item("DateO")) = Year(Today)) Then
                    xmontant = xmontant + dtt.Rows(j).Item("MontantVendu")
                End If
            Next j

            tabCrsV(i) = xmontant
        Next i

        sql = "select * from Banque"
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Banque")
        dtt = dts.Tables("Banque")
        nb = dtt.Rows.Count
        For i = 0 To 16 - 1
            tabCrsB(i) = 0
        Next
        For i = 0 To 16 - 1
            xmontant = 0
            xcode = tabDevise(i)
            For j = 0 To nb - 1
                If dtt.Rows(j).Item("CodeD") = xcode And (Year(dtt.Rows(j).Item("DateO")) = Year(Today)) Then
                    xmontant = xmontant + dtt.Rows(j).Item("MontantVendu")
                End If
            Next j
            tabCrsB(i) = xmontant
        Next i

        For i = 0 To 16 - 1
            ' Starts from CaisseFin rather than CaisseIni and leaves AchatJ and VenteJ untouched.
            ' For example, 500 + 1200 - 900 - 100 gives 700.
            dtt1.Rows(i).Item("Caisse") = dtt1.Rows(i).Item("CaisseFin") + tabCrsA(i) - tabCrsV(i) - tabCrsB(i)

        Next i

        cmdb1 = New OleDbCommandBuilder(dta1)
        ' Unlike VerifCaisse, no error handler is active, so a failing row or save stops the
        ' procedure before the message appears.
        dta1.Update(dts1, "Devise")

        MsgBox("Caisse Annuelle vérifiée !")
    End Sub

End Module
