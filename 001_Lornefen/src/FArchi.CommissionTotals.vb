' Builds a per-currency commission table for the period chosen in DT1 and DT2, then opens
' FCommisP. com19 reads the currency list from Devise. For each of the first 16 currencies it sums
' quantities and counter-values from Achat, Vente and Banque within the period and derives average
' buy, counter-sale and bank-sale rates. These go into the tmpD row at the same position, and the
' Banque pass combines them into Commis. tmpD is saved after each pass. The source tables are read
' through cnx or cnx1 depending on the year, while tmpD always goes through cnx.
Imports System.Data.OleDb

Partial Public Class FArchi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rows are matched by position: Devise and tmpD are both ordered by ordre, and row i of tmpD
    ''' receives currency i. Devise therefore needs at least 17 rows and tmpD at least 16, or the
    ''' indexing throws.
    ''' </summary>
    Sub com19()
        Dim annee, x As Integer
        Dim mnt1, mnt2, mnt3 As Object
        Dim i, j As Integer
        Dim xacha, mtv3, mnv2 As Object
        Dim cox(15) As Double
        Dim tabW(,) As Object
        ' Only the first index values 1 to 4 are used: 1 holds ordre, 2 the code, 3 the default
        ' buy rate and 4 the default sell rate, for currency columns 0 to 16.
        ReDim tabW(4, 16)
        xacha = 0
        mnv2 = 0
        mtv3 = 0
        mnt1 = 0
        mnt2 = 0
        mnt3 = 0
        annee = Year(Today)
        Dim tabT(8, 15) As Object
        Dim cpt As Integer = 0
        j = 0
        For i = 0 To 15
            cox(i) = 0
        Next
        For i = 0 To 15
            For j = 0 To 8
                tabT(j, i) = 0
            Next
        Next
        ' Keeping only the date part drops the time of day, so both bounds compare as plain
        ' dates, inclusive.
        xdat1 = CDate(DT1.Value).Date
        xdat2 = CDate(DT2.Value).Date
        annee = Year(Today)
        ' The start date's year picks the database. A range lying wholly in an earlier year uses
        ' that year's data through connectAncien. A start date in the current year keeps the
        ' current data even if the end date falls later.
        If Year(xdat1) = annee And Year(xdat2) = annee Then
            xan = annee
        Else
            xan = Year(xdat1)
            connectAncien(xan)
        End If
        ' dts.Clear empties every table in the shared dataset before tmpD is refilled, so nothing
        ' else should rely on dts holding other rows across this call.
        sql = "select * from tmpD  order by ordre "
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "tmpD")
        dtt = dts.Tables("tmpD")
        nb2 = dtt.Rows.Count
        x = 0
        ' x routes the Devise, Achat, Vente and Banque reads: 1 selects cnx1 and 2 selects cnx.
        If xan <> Year(Today) Then
            connectAncien(xan)
            x = 1
        Else
            x = 2
        End If
        sql = "select * from Devise order by ordre "
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        If x = 1 Then cmd1.Connection = cnx1
        If x = 2 Then cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")
        nb1 = dtt1.Rows.Count
        For i = 0 To 16
            tabW(1, i) = dtt1.Rows(i).Item("ordre")
            tabW(2, i) = dtt1.Rows(i).Item("code")
            tabW(3, i) = dtt1.Rows(i).Item("AchatClientèle")
            tabW(4, i) = dtt1.Rows(i).Item("VenteClientèle")

        Next
        sql = "select * from Achat "
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        If x = 1 Then cmd1.Connection = cnx1
        If x = 2 Then cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        nb = dtt1.Rows.Count
        xacha = nb
        ' tab2 and tab3 keep currency i at index i + 2, with slot 1 set to the currency code, so
        ' they need at least 18 slots. They are reset per currency before summing.
        For i = 0 To 15
            xordre = tabW(1, i)
            xcodeD = tabW(2, i)
            tab2(i + 2) = 0
            tab3(i + 2) = 0
            For j = 0 To nb - 1
                ' Only rows of this currency dated within the inclusive range count. The currency
                ' whose ordre is 20 is never summed, so its totals stay 0.
                If dtt1.Rows(j).Item("ordre") = xordre And dtt1.Rows(j).Item("DateO") >= xdat1 And dtt1.Rows(j).Item("DateO") <= xdat2 And xordre <> 20 Then
                    tab2(0) = 0
                    tab2(1) = xcodeD
                    tab2(i + 2) = tab2(i + 2) + dtt1.Rows(j).Item("MontantAcheté")
                    tab3(i + 2) = tab3(i + 2) + dtt1.Rows(j).Item("ContreValDH")
                    xacha = xacha + 1
                End If
            Next


            xcoursA = 0
            xcoursA = tabW(3, i)
            dtt.Rows(i).Item("dat1") = xdat1
            dtt.Rows(i).Item("dat2") = xdat2
            ' Without purchases in the range, CoursA keeps the Devise AchatClientèle rate,
            ' unscaled. Otherwise it is counter-value over quantity; for example, 10000 over 1000
            ' gives 10.
            If tab2(i + 2) > 0 Then
                xcoursA = tab3(i + 2) / tab2(i + 2)
                ' For ordre 6, 7, 8 and 14 the average is stored per 100 units. For example, 900
                ' over 10000 gives 0.09, stored as 9. The commission formulas divide by 100 again
                ' to undo this.
                If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then xcoursA = xcoursA * 100
            End If
            dtt.Rows(i).Item("CoursA") = xcoursA
            dtt.Rows(i).Item("ordre") = xordre

            dtt.Rows(i).Item("devise") = xcodeD
            dtt.Rows(i).Item("achat") = tab2(i + 2)
            dtt.Rows(i).Item("totach") = tab3(i + 2)

        Next
        ' The command builder derives the UPDATE for tmpD from the adapter's select, which
        ' requires tmpD to expose a primary key. Update then writes back the rows changed above.
        cmdb = New OleDbCommandBuilder(dta)

        dta.Update(dts, "tmpD")

        sql = "select * from Vente"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        If x = 1 Then cmd1.Connection = cnx1
        If x = 2 Then cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "Vente")
        dtt1 = dts1.Tables("Vente")
        nb = dtt1.Rows.Count
        mnv2 = nb
        For i = 0 To 15
            cox(i) = 0
        Next
        For i = 0 To 15
            xordre = tabW(1, i)
            xcodeD = tabW(2, i)
            tab2(i + 2) = 0
            tab3(i + 2) = 0
            xcommis = 0
            For j = 0 To nb - 1
                If dtt1.Rows(j).Item("ordre") = xordre And dtt1.Rows(j).Item("DateO") >= xdat1 And dtt1.Rows(j).Item("DateO") <= xdat2 And xordre <> 20 Then
                    tab2(0) = 0
                    tab2(1) = xcodeD
                    tab2(i + 2) = tab2(i + 2) + dtt1.Rows(j).Item("MontantVendu")
                    tab3(i + 2) = tab3(i + 2) + dtt1.Rows(j).Item("ContreValDH")
                    ' A sale with its own CoursA is measured against that rate; otherwise the
                    ' Devise buy rate is used. Only positive spreads are added.
                    If Not IsDBNull(dtt1.Rows(j).Item("CoursA")) Then
                        If dtt1.Rows(j).Item("CoursAppliqué") - dtt1.Rows(j).Item("CoursA") > 0 Then _
                            cox(i) = cox(i) + dtt1.Rows(j).Item("MontantVendu") * (dtt1.Rows(j).Item("CoursAppliqué") - dtt1.Rows(j).Item("CoursA"))
                    Else
                        If dtt1.Rows(j).Item("CoursAppliqué") - tabW(3, i) > 0 Then cox(i) = cox(i) + dtt1.Rows(j).Item("MontantVendu") * (dtt1.Rows(j).Item("CoursAppliqué") - tabW(3, i))
                    End If
                End If
            Next
            xcoursV = 0
            xcoursV = tabW(4, i)
            dtt.Rows(i).Item("dat1") = xdat1
            dtt.Rows(i).Item("dat2") = xdat2
            ' Unlike the buy side, the ×100 scaling sits outside the If, so it also applies to the
            ' VenteClientèle fallback when nothing was sold.
            If tab2(i + 2) > 0 Then xcoursV = tab3(i + 2) / tab2(i + 2)
            If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then xcoursV = xcoursV * 100
            dtt.Rows(i).Item("CoursV") = xcoursV
            dtt.Rows(i).Item("ordre") = xordre

            dtt.Rows(i).Item("devise") = xcodeD
            dtt.Rows(i).Item("vente") = tab2(i + 2)
            dtt.Rows(i).Item("totvent") = tab3(i + 2)
        Next
        cmdb = New OleDbCommandBuilder(dta)

        dta.Update(dts, "tmpD")
        sql = "select * from Banque"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        If x = 1 Then cmd1.Connection = cnx1
        If x = 2 Then cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "Banque")
        dtt1 = dts1.Tables("Banque")
        nb = dtt1.Rows.Count
        mtv3 = nb
        For i = 0 To 15
            xordre = tabW(1, i)
            xcodeD = tabW(2, i)
            tab2(i + 2) = 0
            tab3(i + 2) = 0
            For j = 0 To nb - 1
                If dtt1.Rows(j).Item("ordre") = xordre And dtt1.Rows(j).Item("DateO") >= xdat1 And dtt1.Rows(j).Item("DateO") <= xdat2 And xordre <> 20 Then
                    tab2(0) = 0
                    tab2(1) = xcodeD
                    tab2(i + 2) = tab2(i + 2) + dtt1.Rows(j).Item("MontantVendu")
                    tab3(i + 2) = tab3(i + 2) + dtt1.Rows(j).Item("ContreValDH")
                    If Not IsDBNull(dtt1.Rows(j).Item("CoursA")) Then
                        If dtt1.Rows(j).Item("CoursAppliqué") - dtt1.Rows(j).Item("CoursA") > 0 Then _
                            cox(i) = cox(i) + dtt1.Rows(j).Item("MontantVendu") * (dtt1.Rows(j).Item("CoursAppliqué") - dtt1.Rows(j).Item("CoursA"))
                    Else
                        If dtt1.Rows(j).Item("CoursAppliqué") - tabW(3, i) > 0 Then cox(i) = cox(i) + dtt1.Rows(j).Item("MontantVendu") * (dtt1.Rows(j).Item("CoursAppliqué") - tabW(3, i))
                    End If
                End If
            Next
            ' Bank sales fall back to the Devise VenteClientèle rate. The scaled average is only
            ' taken when there were bank sales.
            Dim xcoursB As Double = 0
            xcoursB = tabW(4, i)
            dtt.Rows(i).Item("dat1") = xdat1
            dtt.Rows(i).Item("dat2") = xdat2
            xcoursB = tabW(4, i)
            If tab2(i + 2) > 0 Then
                xcoursB = tab3(i + 2) / tab2(i + 2)
                If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 And tab2(i + 2) > 0 Then xcoursB = tab3(i + 2) / tab2(i + 2) * 100
            End If
            dtt.Rows(i).Item("CoursBNK") = xcoursB
            dtt.Rows(i).Item("ordre") = xordre

            dtt.Rows(i).Item("devise") = xcodeD
            dtt.Rows(i).Item("ventBnk") = tab2(i + 2)
            dtt.Rows(i).Item("totBnk") = tab3(i + 2)
            If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then

            End If
            ' When counter plus bank quantities equal the bought quantity, the commission is the
            ' counter-value difference. For example, sales of 6120 + 4080 against 10000 bought
            ' gives 200.
            If dtt.Rows(i).Item("ventBnk") + dtt.Rows(i).Item("vente") = dtt.Rows(i).Item("achat") Then
                dtt.Rows(i).Item("Commis") = dtt.Rows(i).Item("totvent") + dtt.Rows(i).Item("totBnk") - dtt.Rows(i).Item("totach")
            Else
                ' Otherwise each sold quantity is multiplied by its rate's margin over CoursA. For
                ' example, 500 × (10.2 − 10.0) gives 100. Scaled currencies are divided by 100 to
                ' return to per-unit amounts.
                If dtt.Rows(i).Item("ventBnk") > 0 And dtt.Rows(i).Item("vente") > 0 Then
                    dtt.Rows(i).Item("Commis") = dtt.Rows(i).Item("vente") * (dtt.Rows(i).Item("CoursV") - dtt.Rows(i).Item("CoursA"))
                    dtt.Rows(i).Item("Commis") = dtt.Rows(i).Item("Commis") + dtt.Rows(i).Item("ventBnk") * (dtt.Rows(i).Item("CoursBnk") - dtt.Rows(i).Item("CoursA"))
                    If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then dtt.Rows(i).Item("Commis") = dtt.Rows(i).Item("Commis") / 100

                End If
                If dtt.Rows(i).Item("ventBnk") > 0 And dtt.Rows(i).Item("vente") = 0 Then
                    dtt.Rows(i).Item("Commis") = dtt.Rows(i).Item("ventBnk") * (dtt.Rows(i).Item("CoursBnk") - dtt.Rows(i).Item("CoursA"))
                    If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then dtt.Rows(i).Item("Commis") = dtt.Rows(i).Item("ventBnk") * (dtt.Rows(i).Item("CoursBnk") - dtt.Rows(i).Item("CoursA")) / 100
                End If
                If dtt.Rows(i).Item("ventBnk") = 0 And dtt.Rows(i).Item("vente") > 0 Then
                    dtt.Rows(i).Item("Commis") = dtt.Rows(i).Item("vente") * (dtt.Rows(i).Item("CoursV") - dtt.Rows(i).Item("CoursA"))
                    If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then dtt.Rows(i).Item("Commis") = dtt.Rows(i).Item("vente") * (dtt.Rows(i).Item("CoursV") - dtt.Rows(i).Item("CoursA")) / 100
                End If
            End If
            ' A zero result is recomputed from whichever sales exist, without the division by 100.
            If dtt.Rows(i).Item("Commis") = 0 Then
                If dtt.Rows(i).Item("vente") > 0 Then dtt.Rows(i).Item("Commis") = dtt.Rows(i).Item("vente") * (dtt.Rows(i).Item("CoursV") - dtt.Rows(i).Item("CoursA"))
                If dtt.Rows(i).Item("ventBnk") > 0 Then dtt.Rows(i).Item("Commis") = dtt.Rows(i).Item("Commis") + dtt.Rows(i).Item("ventBnk") * (dtt.Rows(i).Item("CoursBnk") - dtt.Rows(i).Item("CoursA"))
            End If

            ' These two checks run last and override the earlier branches: no sales at all forces
            ' 0. Counter sales with no purchases and no bank sales use the counter margin alone.
            If dtt.Rows(i).Item("vente") = 0 And dtt.Rows(i).Item("ventBnk") = 0 Then dtt.Rows(i).Item("Commis") = 0
            If dtt.Rows(i).Item("ventBnk") = 0 And dtt.Rows(i).Item("vente") > 0 And dtt.Rows(i).Item("achat") = 0 Then
                dtt.Rows(i).Item("Commis") = dtt.Rows(i).Item("vente") * (dtt.Rows(i).Item("CoursV") - dtt.Rows(i).Item("CoursA"))
                If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then dtt.Rows(i).Item("Commis") = dtt.Rows(i).Item("vente") * (dtt.Rows(i).Item("CoursV") - dtt.Rows(i).Item("CoursA")) / 100
            End If

            ' The establishment details held in shared variables are stamped onto every row, so
            ' each row of the report carries the same header data.
            dtt.Rows(i).Item("NomEtab") = xEtablis
            dtt.Rows(i).Item("AdressEtab") = AdressEtab
            dtt.Rows(i).Item("NumAutorise") = codEtablis
            dtt.Rows(i).Item("VilleEtab") = xvilleE
            dtt.Rows(i).Item("Tél") = xTel
            dtt.Rows(i).Item("Fax") = xFax
            dtt.Rows(i).Item("RC") = xRC
            dtt.Rows(i).Item("IF") = xIF
            dtt.Rows(i).Item("ICE") = xICE
            dtt.Rows(i).Item("CNSS") = xCNSS
            dtt.Rows(i).Item("patente") = xPatente
            dtt.Rows(i).Item("Compte") = xCompte
            dtt.Rows(i).Item("Capital") = XCapital

        Next
        cmdb = New OleDbCommandBuilder(dta)

        dta.Update(dts, "tmpD")

        ' tmpD is refetched through cnx after the final save, so the shared dts and dtt hold the
        ' stored rows when FCommisP is shown.
        sql = "select * from tmpD  order by ordre "
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "tmpD")
        dtt = dts.Tables("tmpD")
        FCommisP.Show()

        Exit Sub
    End Sub

End Class
