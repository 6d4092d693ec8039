' Rebuilds the monthly purchase summary table RelMensuelAch for one month. relevA reads that
' month's Achat rows that have Err set to false into dts1, and empties RelMensuelAch through dts
' and its adapter. It then makes seven passes over the same purchases, one for each CodeCedant
' value: 100, 140, 145, 160, 190, 195 and 210. Each pass totals MontantAcheté into slots picked by
' the purchase's ordre, keeps one running ContreValDH total, and writes one row with those totals,
' the month, the year, the code, a label and the establishment details. The connection, adapters,
' datasets, row counters and establishment fields are declared outside this method, so they must
' be set before the call.
Partial Public Class FRelevM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes the month number mm untyped; it is converted with CInt only where it becomes a query
    ''' parameter, and stored as given in column 2 of every row written. The connection cnx only
    ''' needs to be configured, because Fill and Update open a closed connection themselves and
    ''' restore its state afterwards.
    ''' </summary>
    Sub relevA(ByVal mm)
        ' -- mise à jour de la table RelMensuelAch pour le moi mm

        Dim zt(6, 40)
        Dim x As Integer
        ' xmois1 is a shared field; it feeds both the month parameter and column 2 of each row, so
        ' all seven rows carry the same month.
        xmois1 = mm
        FMenu.tmpA()

        ' The OleDb provider binds "?" by position, and the name "@mois" is ignored. A month with
        ' no purchases still yields seven rows, all amounts 0.
        ' Only purchases of month mm in the current year are read.
        xan = Year(Today)
        ' Err=false leaves flagged purchases out of every total; only valid rows are counted
        ' below.
        sql = "select * from Achat where (month(dateO)=?) and (year(dateO)=?) and Err=false "
        ' Fill adds to an existing table rather than replacing it, so clearing dts1 keeps rows
        ' from an earlier call out of this month's totals.
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        cmd1.Parameters.AddWithValue("@mois", CInt(xmois1))
        cmd1.Parameters.AddWithValue("@an", xan)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx : dta1.Fill(dts1, "Achat") : dtt1 = dts1.Tables("Achat")
        ' The purchases are read once; nb1 bounds all seven scans that follow.
        nb1 = dtt1.Rows.Count

        ' The whole table is loaded only so that each of its rows can be deleted; nothing from it
        ' is reused.
        sql = "select * from RelMensuelAch"
        dts.Clear()
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        ' dts is cleared first for the same reason as dts1, so the delete loop sees only rows that
        ' exist in the database now.
        cmd.Connection = cnx : dta.Fill(dts, "RelMensuelAch") : dtt = dts.Tables("RelMensuelAch")
        nb = dtt.Rows.Count
        ' A forward loop works here because Delete on a freshly filled (Unchanged) row only marks
        ' it Deleted and leaves it in Rows, so the indices and nb stay valid during the loop.
        For s = 0 To nb - 1
            dtt.Rows(s).Delete()
        Next
        ' The command builder derives the DELETE statement from the adapter's SELECT, which
        ' requires RelMensuelAch to expose a primary key or unique column. Deleting before any
        ' insert leaves the table holding only the seven rows this call writes. When nb is 0 the
        ' Update sends nothing.
        cmdb = New OleDb.OleDbCommandBuilder(dta) : dta.Update(dts, "RelMensuelAch")

        ' pour les achats

        For i = 4 To 40
            ' Slots 4 to 40 start at 0, so each accumulator has a numeric start and every slot
            ' that no purchase touches is written as 0. Slots 1 to 3 are not cleared because they
            ' are assigned later.
            zt(0, i) = 0
        Next

        ' First of the seven identical scans; each one repeats all nb1 purchases and keeps only
        ' its own code.
        For j = 0 To nb1 - 1
            xordre = dtt1.Rows(j).Item("ordre")
            xcodeD = dtt1.Rows(j).Item("CodeD")
            ' Only group "100" is counted here. A purchase whose CodeCedant matches none of the
            ' seven codes is never counted in any row.
            If dtt1.Rows(j).Item("CodeCedant") = "100" Then
                ' ordre 0, 1 and 2 go to slots 4, 5 and 6, and ordre n from 3 to 16 goes to slot
                ' n+17 (3 to 20, 16 to 33). An ordre outside 0 to 16 matches no Case, so that
                ' purchase is left out entirely, including its ContreValDH.
                Select Case xordre
                    ' Every matched ordre adds its ContreValDH to slot 7, so slot 7 is the group's
                    ' total across all ordre slots. For example, ordre 0 with ContreValDH 1000 and
                    ' ordre 5 with ContreValDH 300 give slot 7 = 1300.
                    Case 0 : zt(0, 4) = zt(0, 4) + dtt1.Rows(j).Item("MontantAcheté") : zt(0, 7) = zt(0, 7) + dtt1.Rows(j).Item("ContreValDH") 'maison mère
                    Case 1 : zt(0, 5) = zt(0, 5) + dtt1.Rows(j).Item("MontantAcheté") : zt(0, 7) = zt(0, 7) + dtt1.Rows(j).Item("ContreValDH") ' Succursale
                    Case 2 : zt(0, 6) = zt(0, 6) + dtt1.Rows(j).Item("MontantAcheté") : zt(0, 7) = zt(0, 7) + dtt1.Rows(j).Item("ContreValDH") 'filiale
                    Case 3 : zt(0, 20) = zt(0, 20) + dtt1.Rows(j).Item("MontantAcheté") : zt(0, 7) = zt(0, 7) + dtt1.Rows(j).Item("ContreValDH") 'FMI
                    Case 4 : zt(0, 21) = zt(0, 21) + dtt1.Rows(j).Item("MontantAcheté") : zt(0, 7) = zt(0, 7) + dtt1.Rows(j).Item("ContreValDH") 'Portugale
                    Case 5 : zt(0, 22) = zt(0, 22) + dtt1.Rows(j).Item("MontantAcheté") : zt(0, 7) = zt(0, 7) + dtt1.Rows(j).Item("ContreValDH") 'italie
                    Case 6 : zt(0, 23) = zt(0, 23) + dtt1.Rows(j).Item("MontantAcheté") : zt(0, 7) = zt(0, 7) + dtt1.Rows(j).Item("ContreValDH") 'grDepart
                    Case 7 : zt(0, 24) = zt(0, 24) + dtt1.Rows(j).Item("MontantAcheté") : zt(0, 7) = zt(0, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 8 : zt(0, 25) = zt(0, 25) + dtt1.Rows(j).Item("MontantAcheté") : zt(0, 7) = zt(0, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 9 : zt(0, 26) = zt(0, 26) + dtt1.Rows(j).Item("MontantAcheté") : zt(0, 7) = zt(0, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 10 : zt(0, 27) = zt(0, 27) + dtt1.Rows(j).Item("MontantAcheté") : zt(0, 7) = zt(0, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 11 : zt(0, 28) = zt(0, 28) + dtt1.Rows(j).Item("MontantAcheté") : zt(0, 7) = zt(0, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 12 : zt(0, 29) = zt(0, 29) + dtt1.Rows(j).Item("MontantAcheté") : zt(0, 7) = zt(0, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 13 : zt(0, 30) = zt(0, 30) + dtt1.Rows(j).Item("MontantAcheté") : zt(0, 7) = zt(0, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 14 : zt(0, 31) = zt(0, 31) + dtt1.Rows(j).Item("MontantAcheté") : zt(0, 7) = zt(0, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 15 : zt(0, 32) = zt(0, 32) + dtt1.Rows(j).Item("MontantAcheté") : zt(0, 7) = zt(0, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 16 : zt(0, 33) = zt(0, 33) + dtt1.Rows(j).Item("MontantAcheté") : zt(0, 7) = zt(0, 7) + dtt1.Rows(j).Item("ContreValDH")
                End Select
            End If
        Next
        ' NewRow takes its schema from the filled RelMensuelAch table, which is why the positional
        ' copy below lines up with the database columns.
        dtr = dts.Tables("RelMensuelAch").NewRow()
        x = 0
        ' These assignments come after the zeroing, so slots 14 and 19 end up holding the group
        ' code and label instead of 0. Slot 1 gets today's date, slot 2 the month and slot 3 the
        ' current year.
        zt(0, 1) = Today
        zt(0, 2) = xmois1
        zt(0, 3) = Year(Today)
        zt(0, 14) = 100
        zt(0, 19) = " > Touristes étrangers"
        ' Copies by column ordinal, not by name, so slots 1 to 40 must keep matching the table's
        ' column order. Ordinal 0 is not written and keeps the row's default.
        For x = 1 To 40
            dtr.Item(x) = zt(0, x)
        Next x
        ' The establishment details come from shared fields and are the same on all seven rows.
        ' Because they are set after the positional copy, a named column that also lies within
        ' ordinals 1 to 40 ends up with the named value.
        dtr.Item("NomEtab") = xEtablis
        dtr.Item("AdressEtab") = AdressEtab
        dtr.Item("NumAutorise") = codEtablis
        dtr.Item("VilleEtab") = xvilleE
        dtr.Item("Tél") = xTel
        dtr.Item("Fax") = xFax
        dtr.Item("RC") = xRC
        dtr.Item("IF") = xIF
        dtr.Item("ICE") = xICE
        dtr.Item("CNSS") = xCNSS
        dtr.Item("patente") = xPatente
        dtr.Item("Compte") = xCompte
        dtr.Item("Capital") = XCapital
        ' Adding marks the row Added, so the next Update turns it into an INSERT.
        dts.Tables("RelMensuelAch").Rows.Add(dtr)
        ' Update also accepts the changes it sent, so every later Update in this method inserts
        ' only its own new row. Each group is committed separately, so if a later Update throws,
        ' the deletions and the rows already written stay in the database.
        cmdb = New OleDb.OleDbCommandBuilder(dta) : dta.Update(dts, "RelMensuelAch")
        '-------------------------------------------------------------------------
        For i = 4 To 40
            ' Second group, code 140. Example: purchases with ordre 1 / MontantAcheté 500 /
            ' ContreValDH 5000 and ordre 4 / 200 / 2100 give slot 5 = 500, slot 21 = 200 and slot
            ' 7 = 7100, and all other amount slots stay 0.
            zt(1, i) = 0
        Next
        For j = 0 To nb1 - 1
            xordre = dtt1.Rows(j).Item("ordre")
            xcodeD = dtt1.Rows(j).Item("CodeD")
            ' The code is compared as a string, so a matching purchase must carry "140" in
            ' CodeCedant.
            If dtt1.Rows(j).Item("CodeCedant") = "140" Then
                Select Case xordre
                    Case 0 : zt(1, 4) = zt(1, 4) + dtt1.Rows(j).Item("MontantAcheté") : zt(1, 7) = zt(1, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 1 : zt(1, 5) = zt(1, 5) + dtt1.Rows(j).Item("MontantAcheté") : zt(1, 7) = zt(1, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 2 : zt(1, 6) = zt(1, 6) + dtt1.Rows(j).Item("MontantAcheté") : zt(1, 7) = zt(1, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 3 : zt(1, 20) = zt(1, 20) + dtt1.Rows(j).Item("MontantAcheté") : zt(1, 7) = zt(1, 7) + dtt1.Rows(j).Item("ContreValDH") 'FMI
                    Case 4 : zt(1, 21) = zt(1, 21) + dtt1.Rows(j).Item("MontantAcheté") : zt(1, 7) = zt(1, 7) + dtt1.Rows(j).Item("ContreValDH") 'Portugale
                    Case 5 : zt(1, 22) = zt(1, 22) + dtt1.Rows(j).Item("MontantAcheté") : zt(1, 7) = zt(1, 7) + dtt1.Rows(j).Item("ContreValDH") 'italie
                    Case 6 : zt(1, 23) = zt(1, 23) + dtt1.Rows(j).Item("MontantAcheté") : zt(1, 7) = zt(1, 7) + dtt1.Rows(j).Item("ContreValDH") 'grDepart
                    Case 7 : zt(1, 24) = zt(1, 24) + dtt1.Rows(j).Item("MontantAcheté") : zt(1, 7) = zt(1, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 8 : zt(1, 25) = zt(1, 25) + dtt1.Rows(j).Item("MontantAcheté") : zt(1, 7) = zt(1, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 9 : zt(1, 26) = zt(1, 26) + dtt1.Rows(j).Item("MontantAcheté") : zt(1, 7) = zt(1, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 10 : zt(1, 27) = zt(1, 27) + dtt1.Rows(j).Item("MontantAcheté") : zt(1, 7) = zt(1, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 11 : zt(1, 28) = zt(1, 28) + dtt1.Rows(j).Item("MontantAcheté") : zt(1, 7) = zt(1, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 12 : zt(1, 29) = zt(1, 29) + dtt1.Rows(j).Item("MontantAcheté") : zt(1, 7) = zt(1, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 13 : zt(1, 30) = zt(1, 30) + dtt1.Rows(j).Item("MontantAcheté") : zt(1, 7) = zt(1, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 14 : zt(1, 31) = zt(1, 31) + dtt1.Rows(j).Item("MontantAcheté") : zt(1, 7) = zt(1, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 15 : zt(1, 32) = zt(1, 32) + dtt1.Rows(j).Item("MontantAcheté") : zt(1, 7) = zt(1, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 16 : zt(1, 33) = zt(1, 33) + dtt1.Rows(j).Item("MontantAcheté") : zt(1, 7) = zt(1, 7) + dtt1.Rows(j).Item("ContreValDH")
                End Select

            End If
        Next j
        ' A fresh row is needed for each group; reusing the previous dtr would alter a row that
        ' has already been inserted.
        dtr = dts.Tables("RelMensuelAch").NewRow()
        zt(1, 1) = Today
        zt(1, 2) = xmois1
        zt(1, 3) = Year(Today)
        ' The group code is written as a number into column 14, while the filter above matched it
        ' as text.
        zt(1, 14) = 140
        zt(1, 19) = " > Marocains résidents à l'etranger"
        For x = 1 To 40
            dtr.Item(x) = zt(1, x)
        Next x
        dtr.Item("NomEtab") = xEtablis
        dtr.Item("AdressEtab") = AdressEtab
        dtr.Item("NumAutorise") = codEtablis
        dtr.Item("VilleEtab") = xvilleE
        dtr.Item("Tél") = xTel
        dtr.Item("Fax") = xFax
        dtr.Item("RC") = xRC
        dtr.Item("IF") = xIF
        dtr.Item("ICE") = xICE
        dtr.Item("CNSS") = xCNSS
        dtr.Item("patente") = xPatente
        dtr.Item("Compte") = xCompte
        dtr.Item("Capital") = XCapital
        dts.Tables("RelMensuelAch").Rows.Add(dtr)
        ' Sends only this second row; the first was accepted by the previous Update.
        cmdb = New OleDb.OleDbCommandBuilder(dta) : dta.Update(dts, "RelMensuelAch")

        '-----------------------------------------------------------------
        For i = 4 To 40
            ' Third group, code 145; slot 7 again sums ContreValDH over every matched ordre from 0
            ' to 16.
            zt(2, i) = 0
        Next
        For j = 0 To nb1 - 1
            xordre = dtt1.Rows(j).Item("ordre")
            xcodeD = dtt1.Rows(j).Item("CodeD")
            ' A purchase reaches at most one of the seven rows, because each scan keeps a single
            ' CodeCedant value.
            If dtt1.Rows(j).Item("CodeCedant") = "145" Then
                Select Case xordre
                    Case 0 : zt(2, 4) = zt(2, 4) + dtt1.Rows(j).Item("MontantAcheté") : zt(2, 7) = zt(2, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 1 : zt(2, 5) = zt(2, 5) + dtt1.Rows(j).Item("MontantAcheté") : zt(2, 7) = zt(2, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 2 : zt(2, 6) = zt(2, 6) + dtt1.Rows(j).Item("MontantAcheté") : zt(2, 7) = zt(2, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 3 : zt(2, 20) = zt(2, 20) + dtt1.Rows(j).Item("MontantAcheté") : zt(2, 7) = zt(2, 7) + dtt1.Rows(j).Item("ContreValDH") 'FMI
                    Case 4 : zt(2, 21) = zt(2, 21) + dtt1.Rows(j).Item("MontantAcheté") : zt(2, 7) = zt(2, 7) + dtt1.Rows(j).Item("ContreValDH") 'Portugale
                    Case 5 : zt(2, 22) = zt(2, 22) + dtt1.Rows(j).Item("MontantAcheté") : zt(2, 7) = zt(2, 7) + dtt1.Rows(j).Item("ContreValDH") 'italie
                    Case 6 : zt(2, 23) = zt(2, 23) + dtt1.Rows(j).Item("MontantAcheté") : zt(2, 7) = zt(2, 7) + dtt1.Rows(j).Item("ContreValDH") 'grDepart
                    Case 7 : zt(2, 24) = zt(2, 24) + dtt1.Rows(j).Item("MontantAcheté") : zt(2, 7) = zt(2, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 8 : zt(2, 25) = zt(2, 25) + dtt1.Rows(j).Item("MontantAcheté") : zt(2, 7) = zt(2, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 9 : zt(2, 26) = zt(2, 26) + dtt1.Rows(j).Item("MontantAcheté") : zt(2, 7) = zt(2, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 10 : zt(2, 27) = zt(2, 27) + dtt1.Rows(j).Item("MontantAcheté") : zt(2, 7) = zt(2, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 11 : zt(2, 28) = zt(2, 28) + dtt1.Rows(j).Item("MontantAcheté") : zt(2, 7) = zt(2, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 12 : zt(2, 29) = zt(2, 29) + dtt1.Rows(j).Item("MontantAcheté") : zt(2, 7) = zt(2, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 13 : zt(2, 30) = zt(2, 30) + dtt1.Rows(j).Item("MontantAcheté") : zt(2, 7) = zt(2, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 14 : zt(2, 31) = zt(2, 31) + dtt1.Rows(j).Item("MontantAcheté") : zt(2, 7) = zt(2, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 15 : zt(2, 32) = zt(2, 32) + dtt1.Rows(j).Item("MontantAcheté") : zt(2, 7) = zt(2, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 16 : zt(2, 33) = zt(2, 33) + dtt1.Rows(j).Item("MontantAcheté") : zt(2, 7) = zt(2, 7) + dtt1.Rows(j).Item("ContreValDH")
                End Select

            End If
        Next j
        dtr = dts.Tables("RelMensuelAch").NewRow()
        zt(2, 1) = Today
        zt(2, 2) = xmois1
        zt(2, 3) = Year(Today)
        ' Slot 14 identifies the group in the stored row: 145 here, with the label below in slot
        ' 19.
        zt(2, 14) = 145
        zt(2, 19) = " > Etranger résidents"
        For x = 1 To 40
            dtr.Item(x) = zt(2, x)
        Next x
        dtr.Item("NomEtab") = xEtablis
        dtr.Item("AdressEtab") = AdressEtab
        dtr.Item("NumAutorise") = codEtablis
        dtr.Item("VilleEtab") = xvilleE
        dtr.Item("Tél") = xTel
        dtr.Item("Fax") = xFax
        dtr.Item("RC") = xRC
        dtr.Item("IF") = xIF
        dtr.Item("ICE") = xICE
        dtr.Item("CNSS") = xCNSS
        dtr.Item("patente") = xPatente
        dtr.Item("Compte") = xCompte
        dtr.Item("Capital") = XCapital
        dts.Tables("RelMensuelAch").Rows.Add(dtr)
        ' After this call the table holds the three group rows written so far; the rest follow.
        cmdb = New OleDb.OleDbCommandBuilder(dta) : dta.Update(dts, "RelMensuelAch")
        '--------------------------------------------------------------------------------
        For i = 4 To 40
            ' Fourth group, code 160; the zeroing again covers slots 4 to 40, so the values in 14
            ' and 19 are replaced below.
            zt(3, i) = 0
        Next
        For j = 0 To nb1 - 1
            xordre = dtt1.Rows(j).Item("ordre")
            xcodeD = dtt1.Rows(j).Item("CodeD")
            ' Same ordre-to-slot map as the other groups, so a column means the same thing in all
            ' seven rows.
            If dtt1.Rows(j).Item("CodeCedant") = "160" Then
                Select Case xordre
                    Case 0 : zt(3, 4) = zt(3, 4) + dtt1.Rows(j).Item("MontantAcheté") : zt(3, 7) = zt(3, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 1 : zt(3, 5) = zt(3, 5) + dtt1.Rows(j).Item("MontantAcheté") : zt(3, 7) = zt(3, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 2 : zt(3, 6) = zt(3, 6) + dtt1.Rows(j).Item("MontantAcheté") : zt(3, 7) = zt(3, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 3 : zt(3, 20) = zt(3, 20) + dtt1.Rows(j).Item("MontantAcheté") : zt(3, 7) = zt(3, 7) + dtt1.Rows(j).Item("ContreValDH") 'FMI
                    Case 4 : zt(3, 21) = zt(3, 21) + dtt1.Rows(j).Item("MontantAcheté") : zt(3, 7) = zt(3, 7) + dtt1.Rows(j).Item("ContreValDH") 'Portugale
                    Case 5 : zt(3, 22) = zt(3, 22) + dtt1.Rows(j).Item("MontantAcheté") : zt(3, 7) = zt(3, 7) + dtt1.Rows(j).Item("ContreValDH") 'italie
                    Case 6 : zt(3, 23) = zt(3, 23) + dtt1.Rows(j).Item("MontantAcheté") : zt(3, 7) = zt(3, 7) + dtt1.Rows(j).Item("ContreValDH") 'grDepart
                    Case 7 : zt(3, 24) = zt(3, 24) + dtt1.Rows(j).Item("MontantAcheté") : zt(3, 7) = zt(3, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 8 : zt(3, 25) = zt(3, 25) + dtt1.Rows(j).Item("MontantAcheté") : zt(3, 7) = zt(3, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 9 : zt(3, 26) = zt(3, 26) + dtt1.Rows(j).Item("MontantAcheté") : zt(3, 7) = zt(3, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 10 : zt(3, 27) = zt(3, 27) + dtt1.Rows(j).Item("MontantAcheté") : zt(3, 7) = zt(3, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 11 : zt(3, 28) = zt(3, 28) + dtt1.Rows(j).Item("MontantAcheté") : zt(3, 7) = zt(3, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 12 : zt(3, 29) = zt(3, 29) + dtt1.Rows(j).Item("MontantAcheté") : zt(3, 7) = zt(3, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 13 : zt(3, 30) = zt(3, 30) + dtt1.Rows(j).Item("MontantAcheté") : zt(3, 7) = zt(3, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 14 : zt(3, 31) = zt(3, 31) + dtt1.Rows(j).Item("MontantAcheté") : zt(3, 7) = zt(3, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 15 : zt(3, 32) = zt(3, 32) + dtt1.Rows(j).Item("MontantAcheté") : zt(3, 7) = zt(3, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 16 : zt(3, 33) = zt(3, 33) + dtt1.Rows(j).Item("MontantAcheté") : zt(3, 7) = zt(3, 7) + dtt1.Rows(j).Item("ContreValDH")
                End Select

            End If
        Next j
        dtr = dts.Tables("RelMensuelAch").NewRow()
        zt(3, 1) = Today
        zt(3, 2) = xmois1
        zt(3, 3) = Year(Today)
        ' Code 160, label set next; the label text is stored as given, including its leading " >
        ' ".
        zt(3, 14) = 160
        zt(3, 19) = " > Réglement d'exportation"
        For x = 1 To 40
            dtr.Item(x) = zt(3, x)
        Next x
        dtr.Item("NomEtab") = xEtablis
        dtr.Item("AdressEtab") = AdressEtab
        dtr.Item("NumAutorise") = codEtablis
        dtr.Item("VilleEtab") = xvilleE
        dtr.Item("Tél") = xTel
        dtr.Item("Fax") = xFax
        dtr.Item("RC") = xRC
        dtr.Item("IF") = xIF
        dtr.Item("ICE") = xICE
        dtr.Item("CNSS") = xCNSS
        dtr.Item("patente") = xPatente
        dtr.Item("Compte") = xCompte
        dtr.Item("Capital") = XCapital
        dts.Tables("RelMensuelAch").Rows.Add(dtr)
        ' Commits the fourth row as its own INSERT.
        cmdb = New OleDb.OleDbCommandBuilder(dta) : dta.Update(dts, "RelMensuelAch")
        '----------------------------------------------------------------------
        For i = 4 To 40
            ' Fifth group, code 190; a month with no such purchases still produces this row with
            ' zero amounts.
            zt(4, i) = 0
        Next
        For j = 0 To nb1 - 1
            xordre = dtt1.Rows(j).Item("ordre")
            xcodeD = dtt1.Rows(j).Item("CodeD")
            ' Only CodeCedant "190" rows contribute to this pass.
            If dtt1.Rows(j).Item("CodeCedant") = "190" Then
                Select Case xordre
                    Case 0 : zt(4, 4) = zt(4, 4) + dtt1.Rows(j).Item("MontantAcheté") : zt(4, 7) = zt(4, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 1 : zt(4, 5) = zt(4, 5) + dtt1.Rows(j).Item("MontantAcheté") : zt(4, 7) = zt(4, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 2 : zt(4, 6) = zt(4, 6) + dtt1.Rows(j).Item("MontantAcheté") : zt(4, 7) = zt(4, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 3 : zt(4, 20) = zt(4, 20) + dtt1.Rows(j).Item("MontantAcheté") : zt(4, 7) = zt(4, 7) + dtt1.Rows(j).Item("ContreValDH") 'FMI
                    Case 4 : zt(4, 21) = zt(4, 21) + dtt1.Rows(j).Item("MontantAcheté") : zt(4, 7) = zt(4, 7) + dtt1.Rows(j).Item("ContreValDH") 'Portugale
                    Case 5 : zt(4, 22) = zt(4, 22) + dtt1.Rows(j).Item("MontantAcheté") : zt(4, 7) = zt(4, 7) + dtt1.Rows(j).Item("ContreValDH") 'italie
                    Case 6 : zt(4, 23) = zt(4, 23) + dtt1.Rows(j).Item("MontantAcheté") : zt(4, 7) = zt(4, 7) + dtt1.Rows(j).Item("ContreValDH") 'grDepart
                    Case 7 : zt(4, 24) = zt(4, 24) + dtt1.Rows(j).Item("MontantAcheté") : zt(4, 7) = zt(4, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 8 : zt(4, 25) = zt(4, 25) + dtt1.Rows(j).Item("MontantAcheté") : zt(4, 7) = zt(4, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 9 : zt(4, 26) = zt(4, 26) + dtt1.Rows(j).Item("MontantAcheté") : zt(4, 7) = zt(4, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 10 : zt(4, 27) = zt(4, 27) + dtt1.Rows(j).Item("MontantAcheté") : zt(4, 7) = zt(4, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 11 : zt(4, 28) = zt(4, 28) + dtt1.Rows(j).Item("MontantAcheté") : zt(4, 7) = zt(4, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 12 : zt(4, 29) = zt(4, 29) + dtt1.Rows(j).Item("MontantAcheté") : zt(4, 7) = zt(4, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 13 : zt(4, 30) = zt(4, 30) + dtt1.Rows(j).Item("MontantAcheté") : zt(4, 7) = zt(4, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 14 : zt(4, 31) = zt(4, 31) + dtt1.Rows(j).Item("MontantAcheté") : zt(4, 7) = zt(4, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 15 : zt(4, 32) = zt(4, 32) + dtt1.Rows(j).Item("MontantAcheté") : zt(4, 7) = zt(4, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 16 : zt(4, 33) = zt(4, 33) + dtt1.Rows(j).Item("MontantAcheté") : zt(4, 7) = zt(4, 7) + dtt1.Rows(j).Item("ContreValDH")
                End Select

            End If
        Next j
        dtr = dts.Tables("RelMensuelAch").NewRow()
        zt(4, 1) = Today
        zt(4, 2) = xmois1
        zt(4, 3) = Year(Today)
        ' Column 14 = 190 for this row.
        zt(4, 14) = 190
        zt(4, 19) = " > Gains"
        For x = 1 To 40
            dtr.Item(x) = zt(4, x)
        Next x
        dtr.Item("NomEtab") = xEtablis
        dtr.Item("AdressEtab") = AdressEtab
        dtr.Item("NumAutorise") = codEtablis
        dtr.Item("VilleEtab") = xvilleE
        dtr.Item("Tél") = xTel
        dtr.Item("Fax") = xFax
        dtr.Item("RC") = xRC
        dtr.Item("IF") = xIF
        dtr.Item("ICE") = xICE
        dtr.Item("CNSS") = xCNSS
        dtr.Item("patente") = xPatente
        dtr.Item("Compte") = xCompte
        dtr.Item("Capital") = XCapital
        dts.Tables("RelMensuelAch").Rows.Add(dtr)
        ' Fifth INSERT; the rows written earlier are already in the database.
        cmdb = New OleDb.OleDbCommandBuilder(dta) : dta.Update(dts, "RelMensuelAch")
        '-----------------------------------------------------------------------------
        For i = 4 To 40
            ' Sixth group, code 195.
            zt(5, i) = 0
        Next
        For j = 0 To nb1 - 1
            xordre = dtt1.Rows(j).Item("ordre")
            xcodeD = dtt1.Rows(j).Item("CodeD")
            ' Example: a code 195 purchase with ordre 16, MontantAcheté 40 and ContreValDH 420
            ' adds 40 to slot 33 and 420 to slot 7. The same purchase with ordre 17 would add
            ' nothing.
            If dtt1.Rows(j).Item("CodeCedant") = "195" Then
                Select Case xordre
                    Case 0 : zt(5, 4) = zt(5, 4) + dtt1.Rows(j).Item("MontantAcheté") : zt(5, 7) = zt(5, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 1 : zt(5, 5) = zt(5, 5) + dtt1.Rows(j).Item("MontantAcheté") : zt(5, 7) = zt(5, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 2 : zt(5, 6) = zt(5, 6) + dtt1.Rows(j).Item("MontantAcheté") : zt(5, 7) = zt(5, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 3 : zt(5, 20) = zt(5, 20) + dtt1.Rows(j).Item("MontantAcheté") : zt(5, 7) = zt(5, 7) + dtt1.Rows(j).Item("ContreValDH") 'FMI
                    Case 4 : zt(5, 21) = zt(5, 21) + dtt1.Rows(j).Item("MontantAcheté") : zt(5, 7) = zt(5, 7) + dtt1.Rows(j).Item("ContreValDH") 'Portugale
                    Case 5 : zt(5, 22) = zt(5, 22) + dtt1.Rows(j).Item("MontantAcheté") : zt(5, 7) = zt(5, 7) + dtt1.Rows(j).Item("ContreValDH") 'italie
                    Case 6 : zt(5, 23) = zt(5, 23) + dtt1.Rows(j).Item("MontantAcheté") : zt(5, 7) = zt(5, 7) + dtt1.Rows(j).Item("ContreValDH") 'grDepart
                    Case 7 : zt(5, 24) = zt(5, 24) + dtt1.Rows(j).Item("MontantAcheté") : zt(5, 7) = zt(5, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 8 : zt(5, 25) = zt(5, 25) + dtt1.Rows(j).Item("MontantAcheté") : zt(5, 7) = zt(5, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 9 : zt(5, 26) = zt(5, 26) + dtt1.Rows(j).Item("MontantAcheté") : zt(5, 7) = zt(5, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 10 : zt(5, 27) = zt(5, 27) + dtt1.Rows(j).Item("MontantAcheté") : zt(5, 7) = zt(5, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 11 : zt(5, 28) = zt(5, 28) + dtt1.Rows(j).Item("MontantAcheté") : zt(5, 7) = zt(5, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 12 : zt(5, 29) = zt(5, 29) + dtt1.Rows(j).Item("MontantAcheté") : zt(5, 7) = zt(5, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 13 : zt(5, 30) = zt(5, 30) + dtt1.Rows(j).Item("MontantAcheté") : zt(5, 7) = zt(5, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 14 : zt(5, 31) = zt(5, 31) + dtt1.Rows(j).Item("MontantAcheté") : zt(5, 7) = zt(5, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 15 : zt(5, 32) = zt(5, 32) + dtt1.Rows(j).Item("MontantAcheté") : zt(5, 7) = zt(5, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 16 : zt(5, 33) = zt(5, 33) + dtt1.Rows(j).Item("MontantAcheté") : zt(5, 7) = zt(5, 7) + dtt1.Rows(j).Item("ContreValDH")
                End Select

            End If
        Next j
        dtr = dts.Tables("RelMensuelAch").NewRow()
        zt(5, 1) = Today
        zt(5, 2) = xmois1
        zt(5, 3) = Year(Today)
        ' Column 14 = 195 for this row.
        zt(5, 14) = 195
        zt(5, 19) = " > Autres"
        For x = 1 To 40
            dtr.Item(x) = zt(5, x)
        Next x
        dtr.Item("NomEtab") = xEtablis
        dtr.Item("AdressEtab") = AdressEtab
        dtr.Item("NumAutorise") = codEtablis
        dtr.Item("VilleEtab") = xvilleE
        dtr.Item("Tél") = xTel
        dtr.Item("Fax") = xFax
        dtr.Item("RC") = xRC
        dtr.Item("IF") = xIF
        dtr.Item("ICE") = xICE
        dtr.Item("CNSS") = xCNSS
        dtr.Item("patente") = xPatente
        dtr.Item("Compte") = xCompte
        dtr.Item("Capital") = XCapital
        dts.Tables("RelMensuelAch").Rows.Add(dtr)
        cmdb = New OleDb.OleDbCommandBuilder(dta) : dta.Update(dts, "RelMensuelAch")
        '----------------------------------------------------------------------------------------------
        For i = 4 To 40
            ' Seventh and last group, code 210.
            zt(6, i) = 0
        Next
        For j = 0 To nb1 - 1
            xordre = dtt1.Rows(j).Item("ordre")
            xcodeD = dtt1.Rows(j).Item("CodeD")
            ' The last pass over the same nb1 purchases, keeping only CodeCedant "210".
            If dtt1.Rows(j).Item("CodeCedant") = "210" Then
                Select Case xordre
                    Case 0 : zt(6, 4) = zt(6, 4) + dtt1.Rows(j).Item("MontantAcheté") : zt(6, 7) = zt(6, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 1 : zt(6, 5) = zt(6, 5) + dtt1.Rows(j).Item("MontantAcheté") : zt(6, 7) = zt(6, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 2 : zt(6, 6) = zt(6, 6) + dtt1.Rows(j).Item("MontantAcheté") : zt(6, 7) = zt(6, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 3 : zt(6, 20) = zt(6, 20) + dtt1.Rows(j).Item("MontantAcheté") : zt(6, 7) = zt(6, 7) + dtt1.Rows(j).Item("ContreValDH") 'FMI
                    Case 4 : zt(6, 21) = zt(6, 21) + dtt1.Rows(j).Item("MontantAcheté") : zt(6, 7) = zt(6, 7) + dtt1.Rows(j).Item("ContreValDH") 'Portugale
                    Case 5 : zt(6, 22) = zt(6, 22) + dtt1.Rows(j).Item("MontantAcheté") : zt(6, 7) = zt(6, 7) + dtt1.Rows(j).Item("ContreValDH") 'italie
                    Case 6 : zt(6, 23) = zt(6, 23) + dtt1.Rows(j).Item("MontantAcheté") : zt(6, 7) = zt(6, 7) + dtt1.Rows(j).Item("ContreValDH") 'grDepart
                    Case 7 : zt(6, 24) = zt(6, 24) + dtt1.Rows(j).Item("MontantAcheté") : zt(6, 7) = zt(6, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 8 : zt(6, 25) = zt(6, 25) + dtt1.Rows(j).Item("MontantAcheté") : zt(6, 7) = zt(6, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 9 : zt(6, 26) = zt(6, 26) + dtt1.Rows(j).Item("MontantAcheté") : zt(6, 7) = zt(6, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 10 : zt(6, 27) = zt(6, 27) + dtt1.Rows(j).Item("MontantAcheté") : zt(6, 7) = zt(6, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 11 : zt(6, 28) = zt(6, 28) + dtt1.Rows(j).Item("MontantAcheté") : zt(6, 7) = zt(6, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 12 : zt(6, 29) = zt(6, 29) + dtt1.Rows(j).Item("MontantAcheté") : zt(6, 7) = zt(6, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 13 : zt(6, 30) = zt(6, 30) + dtt1.Rows(j).Item("MontantAcheté") : zt(6, 7) = zt(6, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 14 : zt(6, 31) = zt(6, 31) + dtt1.Rows(j).Item("MontantAcheté") : zt(6, 7) = zt(6, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 15 : zt(6, 32) = zt(6, 32) + dtt1.Rows(j).Item("MontantAcheté") : zt(6, 7) = zt(6, 7) + dtt1.Rows(j).Item("ContreValDH")
                    Case 16 : zt(6, 33) = zt(6, 33) + dtt1.Rows(j).Item("MontantAcheté") : zt(6, 7) = zt(6, 7) + dtt1.Rows(j).Item("ContreValDH")
                End Select

            End If
        Next j
        dtr = dts.Tables("RelMensuelAch").NewRow()
        zt(6, 1) = Today
        zt(6, 2) = xmois1
        zt(6, 3) = Year(Today)
        ' Column 14 = 210; together with the earlier rows, each of the seven codes appears exactly
        ' once in the rebuilt table.
        zt(6, 14) = 210
        zt(6, 19) = " > Rétrocession "
        For x = 1 To 40
            dtr.Item(x) = zt(6, x)
        Next x
        dtr.Item("NomEtab") = xEtablis
        dtr.Item("AdressEtab") = AdressEtab
        dtr.Item("NumAutorise") = codEtablis
        dtr.Item("VilleEtab") = xvilleE
        dtr.Item("Tél") = xTel
        dtr.Item("Fax") = xFax
        dtr.Item("RC") = xRC
        dtr.Item("IF") = xIF
        dtr.Item("ICE") = xICE
        dtr.Item("CNSS") = xCNSS
        dtr.Item("patente") = xPatente
        dtr.Item("Compte") = xCompte
        dtr.Item("Capital") = XCapital
        dts.Tables("RelMensuelAch").Rows.Add(dtr)
        ' The final INSERT leaves RelMensuelAch with exactly seven rows for month mm: one each for
        ' codes 100, 140, 145, 160, 190, 195 and 210, in that order.
        cmdb = New OleDb.OleDbCommandBuilder(dta) : dta.Update(dts, "RelMensuelAch")


    End Sub

End Class
