' Builds a monthly recap of currency purchases and sales and stores it in the Recap table, one row
' per currency. The recap method reads the first 17 currency codes from Devise in ordre order. It
' then totals the Achat and Vente rows of the chosen month by currency slot, empties Recap, and
' writes 17 new rows. Each row combines those totals with establishment details held in shared
' variables. It relies on the shared connection cnx and the shared data sets dts1 and dts, and it
' reports rows whose ordre value is k under the kth Devise code.
Partial Public Class FRelevM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' mm is the month number, compared with month(dateO) in both queries. The year is not a
    ''' parameter: it is taken from the system clock, so a recap of month 12 run in January reads
    ''' December of the new year.
    ''' </summary>
    Sub recap(ByVal mm)
        ' Both totals tables are indexed by (currency slot, column). Column 7 holds the
        ' ContreValDH total. The currency amount goes to column 4, 5 or 6 for slots 0 to 2, and to
        ' column slot + 17 for slots 3 to 16, so slot 3 uses 20 and slot 16 uses 33. tbdev holds
        ' the Devise code of each slot.
        Dim tbc1(16, 40), tbvv(16, 40), tbdev(16) As Object
        xmois1 = mm
        AnFin = Year(Today)
        ' Every column read later lies between 4 and 33, inside the range 1 to 40 that is set to 0
        ' here.
        For var = 1 To 40
            For i = 0 To 16
                tbc1(i, var) = 0
            Next i
        Next var
        For var = 1 To 40
            For i = 0 To 16
                tbvv(i, var) = 0
            Next i
        Next var
        FMenu.tmpA()
        sql = "select * from Devise order by ordre"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")
        nb1 = dtt1.Rows.Count
        ' Position i of the ordered Devise result gives the code for slot i. At least 17 Devise
        ' rows are needed: with fewer, Rows(i) throws before any total is computed. Rows after the
        ' seventeenth are not used.
        For i = 0 To 16
            tbdev(i) = dtt1.Rows(i).Item("Code")
        Next i
        '' Calcul  achats par devise
        sql = "select * from Achat where (month(dateO)=?) and (year(dateO)=?) and Err=false "
        ' Clear empties every table in dts1, including the Devise rows, whose codes are already
        ' copied into tbdev.
        dts1.Clear()
        ' Only Achat rows of month mm in the year AnFin are summed. Rows with Err set are left out.
        cmd1 = New OleDb.OleDbCommand(sql)
        ' OleDb binds the ? placeholders by position, not by name, so the month must be added
        ' before the year to match their order in the WHERE clause.
        cmd1.Parameters.AddWithValue("@mois", xmois1)
        cmd1.Parameters.AddWithValue("@an", AnFin)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        nb1 = dtt1.Rows.Count


        ' Each Achat row adds to the slot named by its ordre value. A value outside 0 to 16
        ' matches no Case, and the row is skipped. Example: two rows with ordre 3, amounts 100 and
        ' 50 and ContreValDH 1000 and 500, leave tbc1(3, 20) = 150 and tbc1(3, 7) = 1500.
        For i = 0 To nb1 - 1
            xordre = dtt1.Rows(i).Item("ordre")
            Select Case xordre
                Case 0
                    ' Only a strictly positive amount is counted, and a row that fails the test
                    ' adds nothing to column 7 either. The amount column chosen in each case must
                    ' match the column read back in the same case when Recap rows are written.
                    ' Changing one mapping without the other sends totals to a column that is
                    ' never read.
                    If dtt1.Rows(i).Item("MontantAcheté") > 0 Then
                        tbc1(xordre, 4) = tbc1(xordre, 4) + dtt1.Rows(i).Item("MontantAcheté")
                        tbc1(xordre, 7) = tbc1(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 1
                    If dtt1.Rows(i).Item("MontantAcheté") > 0 Then
                        tbc1(xordre, 5) = tbc1(xordre, 5) + dtt1.Rows(i).Item("MontantAcheté")
                        tbc1(xordre, 7) = tbc1(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 2
                    If dtt1.Rows(i).Item("MontantAcheté") > 0 Then
                        tbc1(xordre, 6) = tbc1(xordre, 6) + dtt1.Rows(i).Item("MontantAcheté")
                        tbc1(xordre, 7) = tbc1(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 3
                    If dtt1.Rows(i).Item("MontantAcheté") > 0 Then
                        ' From slot 3 onward the amount column is slot + 17, leaving columns 8 to
                        ' 19 unused by either table.
                        tbc1(xordre, 20) = tbc1(xordre, 20) + dtt1.Rows(i).Item("MontantAcheté")
                        tbc1(xordre, 7) = tbc1(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 4
                    If dtt1.Rows(i).Item("MontantAcheté") > 0 Then
                        tbc1(xordre, 21) = tbc1(xordre, 21) + dtt1.Rows(i).Item("MontantAcheté")
                        tbc1(xordre, 7) = tbc1(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 5
                    If dtt1.Rows(i).Item("MontantAcheté") > 0 Then
                        tbc1(xordre, 22) = tbc1(xordre, 22) + dtt1.Rows(i).Item("MontantAcheté")
                        tbc1(xordre, 7) = tbc1(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 6
                    If dtt1.Rows(i).Item("MontantAcheté") > 0 Then
                        tbc1(xordre, 23) = tbc1(xordre, 23) + dtt1.Rows(i).Item("MontantAcheté")
                        tbc1(xordre, 7) = tbc1(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 7
                    If dtt1.Rows(i).Item("MontantAcheté") > 0 Then
                        tbc1(xordre, 24) = tbc1(xordre, 24) + dtt1.Rows(i).Item("MontantAcheté")
                        tbc1(xordre, 7) = tbc1(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 8
                    If dtt1.Rows(i).Item("MontantAcheté") > 0 Then
                        tbc1(xordre, 25) = tbc1(xordre, 25) + dtt1.Rows(i).Item("MontantAcheté")
                        tbc1(xordre, 7) = tbc1(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 9
                    If dtt1.Rows(i).Item("MontantAcheté") > 0 Then
                        tbc1(xordre, 26) = tbc1(xordre, 26) + dtt1.Rows(i).Item("MontantAcheté")
                        tbc1(xordre, 7) = tbc1(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 10
                    If dtt1.Rows(i).Item("MontantAcheté") > 0 Then
                        tbc1(xordre, 27) = tbc1(xordre, 27) + dtt1.Rows(i).Item("MontantAcheté")
                        tbc1(xordre, 7) = tbc1(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 11
                    If dtt1.Rows(i).Item("MontantAcheté") > 0 Then
                        tbc1(xordre, 28) = tbc1(xordre, 28) + dtt1.Rows(i).Item("MontantAcheté")
                        tbc1(xordre, 7) = tbc1(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 12
                    If dtt1.Rows(i).Item("MontantAcheté") > 0 Then
                        tbc1(xordre, 29) = tbc1(xordre, 29) + dtt1.Rows(i).Item("MontantAcheté")
                        tbc1(xordre, 7) = tbc1(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 13
                    If dtt1.Rows(i).Item("MontantAcheté") > 0 Then
                        tbc1(xordre, 30) = tbc1(xordre, 30) + dtt1.Rows(i).Item("MontantAcheté")
                        tbc1(xordre, 7) = tbc1(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 14
                    If dtt1.Rows(i).Item("MontantAcheté") > 0 Then
                        tbc1(xordre, 31) = tbc1(xordre, 31) + dtt1.Rows(i).Item("MontantAcheté")
                        tbc1(xordre, 7) = tbc1(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 15
                    If dtt1.Rows(i).Item("MontantAcheté") > 0 Then
                        tbc1(xordre, 32) = tbc1(xordre, 32) + dtt1.Rows(i).Item("MontantAcheté")
                        tbc1(xordre, 7) = tbc1(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 16
                    If dtt1.Rows(i).Item("MontantAcheté") > 0 Then
                        tbc1(xordre, 33) = tbc1(xordre, 33) + dtt1.Rows(i).Item("MontantAcheté")
                        tbc1(xordre, 7) = tbc1(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
            End Select
        Next i
        '' Calcul ventes par devise
        For var = 1 To 40
            For i = 0 To 16
                tbvv(i, var) = 0
            Next i
        Next var
        sql = "select * from Vente where (month(dateO)=?) and (year(dateO)=?) and Err=false "
        ' Same month, year and Err = false filter as for purchases. The clear drops the Achat rows,
        ' whose totals are already in tbc1.
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        ' Positional binding applies here as well: the month first, then the year.
        cmd1.Parameters.AddWithValue("@mois", xmois1)
        cmd1.Parameters.AddWithValue("@an", AnFin)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Vente")
        dtt1 = dts1.Tables("Vente")
        ' nb holds the Vente row count here; it is reused later for the Recap row count.
        nb = dtt1.Rows.Count


        ' Sales follow the same slot-to-column mapping and positivity rule as purchases, with
        ' MontantVendu in place of MontantAcheté. As a result, tbvv(k, c) and tbc1(k, c) describe
        ' the same currency and column.
        For i = 0 To nb - 1
            xordre = dtt1.Rows(i).Item("ordre")
            Select Case xordre
                Case 0
                    If dtt1.Rows(i).Item("MontantVendu") > 0 Then
                        tbvv(xordre, 4) = tbvv(xordre, 4) + dtt1.Rows(i).Item("MontantVendu")
                        tbvv(xordre, 7) = tbvv(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 1
                    If dtt1.Rows(i).Item("MontantVendu") > 0 Then
                        tbvv(xordre, 5) = tbvv(xordre, 5) + dtt1.Rows(i).Item("MontantVendu")
                        tbvv(xordre, 7) = tbvv(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 2
                    If dtt1.Rows(i).Item("MontantVendu") > 0 Then
                        tbvv(xordre, 6) = tbvv(xordre, 6) + dtt1.Rows(i).Item("MontantVendu")
                        tbvv(xordre, 7) = tbvv(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 3
                    If dtt1.Rows(i).Item("MontantVendu") > 0 Then
                        tbvv(xordre, 20) = tbvv(xordre, 20) + dtt1.Rows(i).Item("MontantVendu")
                        tbvv(xordre, 7) = tbvv(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 4
                    If dtt1.Rows(i).Item("MontantVendu") > 0 Then
                        tbvv(xordre, 21) = tbvv(xordre, 21) + dtt1.Rows(i).Item("MontantVendu")
                        tbvv(xordre, 7) = tbvv(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 5
                    If dtt1.Rows(i).Item("MontantVendu") > 0 Then
                        tbvv(xordre, 22) = tbvv(xordre, 22) + dtt1.Rows(i).Item("MontantVendu")
                        tbvv(xordre, 7) = tbvv(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 6
                    If dtt1.Rows(i).Item("MontantVendu") > 0 Then
                        tbvv(xordre, 23) = tbvv(xordre, 23) + dtt1.Rows(i).Item("MontantVendu")
                        tbvv(xordre, 7) = tbvv(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 7
                    If dtt1.Rows(i).Item("MontantVendu") > 0 Then
                        tbvv(xordre, 24) = tbvv(xordre, 24) + dtt1.Rows(i).Item("MontantVendu")
                        tbvv(xordre, 7) = tbvv(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 8
                    If dtt1.Rows(i).Item("MontantVendu") > 0 Then
                        tbvv(xordre, 25) = tbvv(xordre, 25) + dtt1.Rows(i).Item("MontantVendu")
                        tbvv(xordre, 7) = tbvv(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 9
                    If dtt1.Rows(i).Item("MontantVendu") > 0 Then
                        tbvv(xordre, 26) = tbvv(xordre, 26) + dtt1.Rows(i).Item("MontantVendu")
                        tbvv(xordre, 7) = tbvv(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 10
                    If dtt1.Rows(i).Item("MontantVendu") > 0 Then
                        tbvv(xordre, 27) = tbvv(xordre, 27) + dtt1.Rows(i).Item("MontantVendu")
                        tbvv(xordre, 7) = tbvv(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 11
                    If dtt1.Rows(i).Item("MontantVendu") > 0 Then
                        tbvv(xordre, 28) = tbvv(xordre, 28) + dtt1.Rows(i).Item("MontantVendu")
                        tbvv(xordre, 7) = tbvv(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 12
                    If dtt1.Rows(i).Item("MontantVendu") > 0 Then
                        tbvv(xordre, 29) = tbvv(xordre, 29) + dtt1.Rows(i).Item("MontantVendu")
                        tbvv(xordre, 7) = tbvv(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 13
                    If dtt1.Rows(i).Item("MontantVendu") > 0 Then
                        tbvv(xordre, 30) = tbvv(xordre, 30) + dtt1.Rows(i).Item("MontantVendu")
                        tbvv(xordre, 7) = tbvv(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 14
                    If dtt1.Rows(i).Item("MontantVendu") > 0 Then
                        tbvv(xordre, 31) = tbvv(xordre, 31) + dtt1.Rows(i).Item("MontantVendu")
                        tbvv(xordre, 7) = tbvv(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 15
                    If dtt1.Rows(i).Item("MontantVendu") > 0 Then
                        tbvv(xordre, 32) = tbvv(xordre, 32) + dtt1.Rows(i).Item("MontantVendu")
                        tbvv(xordre, 7) = tbvv(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
                Case 16
                    If dtt1.Rows(i).Item("MontantVendu") > 0 Then
                        tbvv(xordre, 33) = tbvv(xordre, 33) + dtt1.Rows(i).Item("MontantVendu")
                        tbvv(xordre, 7) = tbvv(xordre, 7) + dtt1.Rows(i).Item("ContreValDH")
                    End If
            End Select
        Next i

        ' All existing Recap rows are loaded only to be deleted, so after this method the table
        ' holds just the recap of month mm.
        sql = "select * from Recap"
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Recap")
        dtt = dts.Tables("Recap")
        nb = dtt.Rows.Count
        ' Delete on a row loaded from the database only marks it as deleted and keeps it in the
        ' collection. Rows.Count therefore stays the same while the loop runs, and the index
        ' reaches every row.
        For i = 0 To nb - 1
            dtt.Rows(i).Delete()
        Next i

        ' The command builder derives the DELETE command from the select on Recap, which needs a
        ' primary key or unique column in that table. Update sends the deletes and then accepts
        ' the changes, removing the deleted rows from dts before the new ones are added.
        cmdb = New OleDb.OleDbCommandBuilder(dta)
        dta.Update(dts, "Recap")

        ' Writes one Recap row for each slot from 0 to 16, tagged with mm, the current year and
        ' the slot's Devise code. A slot with no positive purchases or sales still gets a row,
        ' with 0 in its four totals.
        For k = 0 To 16
            xordre = k
            dtr = dts.Tables("Recap").NewRow
            dtr.Item("Mois") = xmois1
            dtr.Item("Annee") = AnFin
            dtr.Item("CodeD") = tbdev(k)
            ' The establishment fields come from shared variables set outside this method and are
            ' repeated unchanged on each of the 17 rows.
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
            ' Each case reads the amount from the column that the accumulation loops used for that
            ' slot, and the counter-value from column 7. Example: for k = 3, MTA = tbc1(3, 20) and
            ' CVA = tbc1(3, 7), so with the purchases traced above the row shows 150 and 1500.
            Select Case k
                Case 0
                    dtr.Item("MTA") = tbc1(xordre, 4)
                    dtr.Item("CVA") = tbc1(xordre, 7)
                    dtr.Item("MTV") = tbvv(xordre, 4)
                    dtr.Item("CVV") = tbvv(xordre, 7)
                Case 1
                    dtr.Item("MTA") = tbc1(xordre, 5)
                    dtr.Item("CVA") = tbc1(xordre, 7)
                    dtr.Item("MTV") = tbvv(xordre, 5)
                    dtr.Item("CVV") = tbvv(xordre, 7)
                Case 2
                    dtr.Item("MTA") = tbc1(xordre, 6)
                    dtr.Item("CVA") = tbc1(xordre, 7)
                    dtr.Item("MTV") = tbvv(xordre, 6)
                    dtr.Item("CVV") = tbvv(xordre, 7)
                Case 3
                    dtr.Item("MTA") = tbc1(xordre, 20)
                    dtr.Item("CVA") = tbc1(xordre, 7)
                    dtr.Item("MTV") = tbvv(xordre, 20)
                    dtr.Item("CVV") = tbvv(xordre, 7)
                Case 4
                    dtr.Item("MTA") = tbc1(xordre, 21)
                    dtr.Item("CVA") = tbc1(xordre, 7)
                    dtr.Item("MTV") = tbvv(xordre, 21)
                    dtr.Item("CVV") = tbvv(xordre, 7)
                Case 5
                    dtr.Item("MTA") = tbc1(xordre, 22)
                    dtr.Item("CVA") = tbc1(xordre, 7)
                    dtr.Item("MTV") = tbvv(xordre, 22)
                    dtr.Item("CVV") = tbvv(xordre, 7)
                Case 6
                    dtr.Item("MTA") = tbc1(xordre, 23)
                    dtr.Item("CVA") = tbc1(xordre, 7)
                    dtr.Item("MTV") = tbvv(xordre, 23)
                    dtr.Item("CVV") = tbvv(xordre, 7)
                Case 7
                    dtr.Item("MTA") = tbc1(xordre, 24)
                    dtr.Item("CVA") = tbc1(xordre, 7)
                    dtr.Item("MTV") = tbvv(xordre, 24)
                    dtr.Item("CVV") = tbvv(xordre, 7)
                Case 8
                    dtr.Item("MTA") = tbc1(xordre, 25)
                    dtr.Item("CVA") = tbc1(xordre, 7)
                    dtr.Item("MTV") = tbvv(xordre, 25)
                    dtr.Item("CVV") = tbvv(xordre, 7)
                Case 9
                    dtr.Item("MTA") = tbc1(xordre, 26)
                    dtr.Item("CVA") = tbc1(xordre, 7)
                    dtr.Item("MTV") = tbvv(xordre, 26)
                    dtr.Item("CVV") = tbvv(xordre, 7)
                Case 10
                    dtr.Item("MTA") = tbc1(xordre, 27)
                    dtr.Item("CVA") = tbc1(xordre, 7)
                    dtr.Item("MTV") = tbvv(xordre, 27)
                    dtr.Item("CVV") = tbvv(xordre, 7)
                Case 11
                    dtr.Item("MTA") = tbc1(xordre, 28)
                    dtr.Item("CVA") = tbc1(xordre, 7)
                    dtr.Item("MTV") = tbvv(xordre, 28)
                    dtr.Item("CVV") = tbvv(xordre, 7)
                Case 12
                    dtr.Item("MTA") = tbc1(xordre, 29)
                    dtr.Item("CVA") = tbc1(xordre, 7)
                    dtr.Item("MTV") = tbvv(xordre, 29)
                    dtr.Item("CVV") = tbvv(xordre, 7)
                Case 13
                    dtr.Item("MTA") = tbc1(xordre, 30)
                    dtr.Item("CVA") = tbc1(xordre, 7)
                    dtr.Item("MTV") = tbvv(xordre, 30)
                    dtr.Item("CVV") = tbvv(xordre, 7)
                Case 14
                    dtr.Item("MTA") = tbc1(xordre, 31)
                    dtr.Item("CVA") = tbc1(xordre, 7)
                    dtr.Item("MTV") = tbvv(xordre, 31)
                    dtr.Item("CVV") = tbvv(xordre, 7)
                Case 15
                    dtr.Item("MTA") = tbc1(xordre, 32)
                    dtr.Item("CVA") = tbc1(xordre, 7)
                    dtr.Item("MTV") = tbvv(xordre, 32)
                    dtr.Item("CVV") = tbvv(xordre, 7)
                Case 16
                    dtr.Item("MTA") = tbc1(xordre, 33)
                    dtr.Item("CVA") = tbc1(xordre, 7)
                    dtr.Item("MTV") = tbvv(xordre, 33)
                    dtr.Item("CVV") = tbvv(xordre, 7)

            End Select
            ' Rows.Add stores the row in the Added state; nothing reaches the database until the
            ' Update below.
            dts.Tables("Recap").Rows.Add(dtr)
        Next k
        ' A new command builder on the same adapter supplies the INSERT command, and Update writes
        ' the 17 Added rows. The deletes were already sent by the earlier Update, so if this one
        ' fails Recap is left without the month's rows or with only some of them.
        cmdb = New OleDb.OleDbCommandBuilder(dta)
        dta.Update(dts, "Recap")
    End Sub
End Class
