Imports System.Data.OleDb

''' <summary>
''' Commissions of a period: commisf25 rebuilds tmpD, one row per currency, from the purchases,
''' sales and bank sales between the two dates, as FArchi.commis19 does; FCommisP shows it.
''' </summary>
Public Class FCommis23

    Private Sub BCommis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BCommis.Click
        ' The picker values are passed in whole, with their time of day; commisf25 drops the time.
        ' FCommisP is shown only after tmpD has been written.
        EnvCompt = False
        xdat1 = DT1.Value : xdat2 = DT2.Value
        commisf25(xdat1, xdat2)
        FCommisP.Show()
        Me.Hide()
    End Sub

    Sub commisf25(ByVal date1 As Date, ByVal date2 As Date)
        ' T(1..4, q) is filled from Devise rows 0 to 16, so Devise must hold at least 17 rows;
        ' index 0 of the first dimension is never used.
        Dim T(4, 16) As Object
        Dim X As Double
        Dim cn As OleDbConnection

        ' As in commis19, a failing statement is skipped and the routine carries on.
        On Error Resume Next
        ' Whole days: the time of day of the pickers is dropped, both bounds are inclusive.
        xdat1 = date1.Date
        xdat2 = date2.Date

        ' A period of an earlier year is read from that year's archive (cnx1); tmpD is always
        ' read and written through cnx.
        cn = cnx
        ' Only the year of the start date picks the database, so a period that runs into the next
        ' year is read wholly from the start year's database.
        xan = Year(xdat1)
        If xan <> Now.Year Then
            connectAncien(xan)
            cn = cnx1
        End If

        ' tmpD is updated in place and no rows are added, so it must already hold at least 16
        ' rows; row i is matched to Devise row i by position.
        sql = "select * from tmpD  order by ordre "
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "tmpD")
        dtt = dts.Tables("tmpD")
        nb2 = dtt.Rows.Count

        sql = "select * from Devise order by ordre "
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cn
        dts1.Clear()
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")
        nb1 = dtt1.Rows.Count
        ' T(1..4, q): ordre, code, client buy rate and client sell rate of Devise row q.
        For q As Integer = 0 To 16
            T(1, q) = dtt1.Rows(q)("ordre")
            T(2, q) = dtt1.Rows(q)("code")
            T(3, q) = dtt1.Rows(q)("AchatClientèle")
            T(4, q) = dtt1.Rows(q)("VenteClientèle")
        Next

        'Achat
        sql = "select * from Achat"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cn
        dts1.Clear()
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        nb = dtt1.Rows.Count
        ' Only rows 0 to 15 go into tmpD; the seventeenth row read into T is not used by any of
        ' the three passes.
        For i As Integer = 0 To 15
            xordre = T(1, i)
            xcodeD = T(2, i)
            ' tab2 sums the foreign amount and tab3 its DH counter-value, in slot i+2; both are
            ' reset to zero for each currency.
            tab2(i + 2) = 0 : tab3(i + 2) = 0
            For j As Integer = 0 To nb - 1
                ' VB's And checks every condition; with xordre = 20 nothing matches, so that
                ' currency gets zero totals but still keeps its row.
                If dtt1.Rows(j)("ordre") = xordre And dtt1.Rows(j)("DateO") >= xdat1 And dtt1.Rows(j)("DateO") <= xdat2 And xordre <> 20 Then
                    tab2(i + 2) = tab2(i + 2) + dtt1.Rows(j)("MontantAcheté")
                    tab3(i + 2) = tab3(i + 2) + dtt1.Rows(j)("ContreValDH")
                End If
            Next
            xcoursA = T(3, i)
            ' With no purchase in the period the client buy rate from Devise is kept as it is and
            ' is not divided by 100.
            If tab2(i + 2) > 0 Then
                ' Average purchase rate: 1000 units for 10500 DH give 10.5; for ordre 6, 7, 8 or
                ' 14 it becomes 0.105.
                xcoursA = tab3(i + 2) / tab2(i + 2)
                If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then xcoursA /= 100
            End If
            dtt.Rows(i)("dat1") = xdat1
            dtt.Rows(i)("dat2") = xdat2
            dtt.Rows(i)("CoursA") = xcoursA
            dtt.Rows(i)("ordre") = xordre
            dtt.Rows(i)("devise") = xcodeD
            dtt.Rows(i)("achat") = tab2(i + 2)
            dtt.Rows(i)("totach") = tab3(i + 2)
        Next
        ' The builder derives tmpD's UPDATE from the select run on cnx, which needs tmpD to return
        ' a primary key.
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpD")

        'Vente
        sql = "select * from Vente "
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cn
        dts1.Clear()
        dta1.Fill(dts1, "Vente")
        dtt1 = dts1.Tables("Vente")
        nb = dtt1.Rows.Count
        For i As Integer = 0 To 15
            xordre = T(1, i)
            xcodeD = T(2, i)
            tab2(i + 2) = 0 : tab3(i + 2) = 0
            For j As Integer = 0 To nb - 1
                If dtt1.Rows(j)("ordre") = xordre And dtt1.Rows(j)("DateO") >= xdat1 And dtt1.Rows(j)("DateO") <= xdat2 And xordre <> 20 Then
                    tab2(i + 2) = tab2(i + 2) + dtt1.Rows(j)("MontantVendu")
                    tab3(i + 2) = tab3(i + 2) + dtt1.Rows(j)("ContreValDH")
                End If
            Next
            xcoursV = T(4, i)
            If tab2(i + 2) > 0 Then xcoursV = tab3(i + 2) / tab2(i + 2)
            ' Here the division by 100 also applies to the Devise sell rate used when nothing was
            ' sold.
            If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then xcoursV = xcoursV / 100
            dtt.Rows(i)("dat1") = xdat1
            dtt.Rows(i)("dat2") = xdat2
            dtt.Rows(i)("CoursV") = xcoursV
            dtt.Rows(i)("ordre") = xordre
            dtt.Rows(i)("devise") = xcodeD
            dtt.Rows(i)("vente") = tab2(i + 2)
            dtt.Rows(i)("totvent") = tab3(i + 2)
        Next
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpD")

        'Banque, then the commission of each currency
        sql = "select * from Banque "
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cn
        dts1.Clear()
        dta1.Fill(dts1, "Banque")
        dtt1 = dts1.Tables("Banque")
        nb = dtt1.Rows.Count
        For i As Integer = 0 To 15
            xordre = T(1, i)
            xcodeD = T(2, i)
            tab2(i + 2) = 0 : tab3(i + 2) = 0
            For j As Integer = 0 To nb - 1
                If dtt1.Rows(j)("ordre") = xordre And dtt1.Rows(j)("DateO") >= xdat1 And dtt1.Rows(j)("DateO") <= xdat2 And xordre <> 20 Then
                    tab2(i + 2) = tab2(i + 2) + dtt1.Rows(j)("MontantVendu")
                    tab3(i + 2) = tab3(i + 2) + dtt1.Rows(j)("ContreValDH")
                End If
            Next
            X = T(4, i)
            If tab2(i + 2) > 0 Then
                ' Bank sales get an average rate the same way, from MontantVendu and ContreValDH
                ' of Banque.
                X = tab3(i + 2) / tab2(i + 2)
                If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then X = X / 100
            End If
            dtt.Rows(i)("dat1") = xdat1
            dtt.Rows(i)("dat2") = xdat2
            dtt.Rows(i)("CoursBNK") = X
            dtt.Rows(i)("ordre") = xordre
            dtt.Rows(i)("devise") = xcodeD
            dtt.Rows(i)("ventBnk") = tab2(i + 2)
            dtt.Rows(i)("totBnk") = tab3(i + 2)
            ' All that was bought is sold: the commission is the DH sold less the DH bought.
            ' Otherwise each amount sold times its rate less the purchase rate.
            dtt.Rows(i)("Commis") = 0
            ' Example: 100 bought, 60 sold and 40 sold to banks match, so Commis = totvent +
            ' totBnk - totach. If 50 were sold at CoursV 10.8 with CoursA 10.5 instead, Commis =
            ' 50 × 0.3 = 15.
            If dtt.Rows(i)("ventBnk") + dtt.Rows(i)("vente") = dtt.Rows(i)("achat") Then
                dtt.Rows(i)("Commis") = (dtt.Rows(i)("totvent") + dtt.Rows(i)("totBnk")) - dtt.Rows(i)("totach")
            Else
                If dtt.Rows(i)("vente") > 0 Then
                    dtt.Rows(i)("Commis") = dtt.Rows(i)("vente") * (dtt.Rows(i)("CoursV") - dtt.Rows(i)("CoursA"))
                End If
                If dtt.Rows(i)("ventBnk") > 0 Then
                    dtt.Rows(i)("Commis") = dtt.Rows(i)("Commis") + (dtt.Rows(i)("ventBnk") * (dtt.Rows(i)("CoursBnk") - dtt.Rows(i)("CoursA")))
                End If
                ' In this branch only, the commission of ordre 6, 7, 8 and 14 is divided by 100
                ' again, on top of the rates already divided.
                If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then dtt.Rows(i)("Commis") = dtt.Rows(i)("Commis") / 100
            End If
            ' The establishment details go into every row so the report can print them straight
            ' from tmpD.
            dtt.Rows(i)("NomEtab") = xEtablis
            dtt.Rows(i)("AdressEtab") = AdressEtab
            dtt.Rows(i)("NumAutorise") = codEtablis
            dtt.Rows(i)("VilleEtab") = xvilleE
            dtt.Rows(i)("Tél") = xTel
            dtt.Rows(i)("Fax") = xFax
            dtt.Rows(i)("RC") = xRC
            dtt.Rows(i)("IF") = xIF
            dtt.Rows(i)("ICE") = xICE
            dtt.Rows(i)("CNSS") = xCNSS
            dtt.Rows(i)("patente") = xPatente
            dtt.Rows(i)("Compte") = xCompte
            dtt.Rows(i)("Capital") = XCapital
        Next
        cmdb = New OleDbCommandBuilder(dta)
        ' This third save writes the bank columns, Commis and the establishment details; the
        ' purchase and sales columns were saved by the two earlier passes.
        dta.Update(dts, "tmpD")
    End Sub

End Class
