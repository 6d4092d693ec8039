' Builds a per-currency commission report for the date range in DT1 and DT2. It reads purchases,
' counter sales and bank sales, and writes totals, average rates and a commission figure into the
' rows of the tmpD work table. The currency list from Devise is first copied into T. Three passes
' then run in order over the same 16 positions, and each one fills columns of dtt.Rows(i) and
' saves tmpD through dta before the next pass starts. The source tables come from cnx, or from
' cnx1 after connectAncien when xan differs from the current year; tmpD always goes through cnx.
' Once saved, tmpD is reloaded and Carchi decides whether FComp1 or FCommisP is shown.
Partial Public Class FArchi
    Inherits System.Windows.Forms.Form

  Sub commis19()
        Dim nbE As Integer
        Dim In0 As Integer
        Dim nbE1, nbE2, nbE3 As Object
        Dim j As Integer
        Dim i1, iV, iB As Object
        Dim tab4() As Double

        ' Rows 1 to 4 of T hold ordre, code, buy rate and sell rate for each Devise row; row 0
        ' stays empty, and the three passes below use columns 0 to 15.
        Dim T(4, 16) As Object

        ' With this in effect a failing statement, such as arithmetic on a null field or reading a
        ' row that is not there, is skipped and the next one runs, so values set before the
        ' failure stay as they were.
        On Error Resume Next
        i1 = 0
        iV = 0
        iB = 0
        nbE1 = 0
        nbE2 = 0
        nbE3 = 0
        nbE = Now.Year

        Dim tab1(8, 15) As Object
        ReDim tab4(15)
        Dim X As Double

        For k As Integer = 0 To 15
            tab4(k) = 0
        Next

        For i As Integer = 0 To 15
            For j = 0 To 8
                tab1(j, i) = 0
            Next
        Next

        ' Keeps the first ten characters of each picker's value; Year() and the DateO range tests
        ' below work on these values.
        xdat1 = Mid(DT1.Value, 1, 10)
        xdat2 = Mid(DT2.Value, 1, 10)

        nbE = Now.Year
        ' When either date falls outside the current year, the year of the start date selects the
        ' database opened by connectAncien.
        If Year(xdat1) = nbE And Year(xdat2) = nbE Then
        Else
            xan = Year(xdat1)
            connectAncien(xan)
        End If

        'devise 
        sql = "select * from tmpD  order by ordre "
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "tmpD")
        dtt = dts.Tables("tmpD")
        nb2 = dtt.Rows.Count

        In0 = 0

        ' In0 picks the connection for the source tables: 1 means cnx1, 2 means cnx.
        If xan <> Now.Year Then
            connectAncien(xan)
            In0 = 1
        Else
            In0 = 2
        End If

        sql = "select * from Devise order by ordre "
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        If In0 = 1 Then cmd1.Connection = cnx1
        If In0 = 2 Then cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")
        nb1 = dtt1.Rows.Count

        ' Copies Devise rows 0 to 16 into T; Devise is sorted by ordre like tmpD, so position i in
        ' T lines up with dtt.Rows(i).
        For q As Integer = 0 To 16
            T(1, q) = dtt1.Rows(q)("ordre")
            T(2, q) = dtt1.Rows(q)("code")
            T(3, q) = dtt1.Rows(q)("AchatClientèle")
            T(4, q) = dtt1.Rows(q)("VenteClientèle")
        Next

        'Achat
        sql = "select * from Achat"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        If In0 = 1 Then cmd1.Connection = cnx1
        If In0 = 2 Then cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "Achat")

        dtt1 = dts1.Tables("Achat")
        nb = dtt1.Rows.Count
        i1 = nb
        For i As Integer = 0 To 15
            xordre = T(1, i)
            xcodeD = T(2, i)
            tab2(i + 2) = 0 : tab3(i + 2) = 0
            For j = 0 To nb - 1
                ' A row counts only when its ordre matches, its DateO lies in the range with both
                ' ends included, and the currency is not ordre 20.
                If dtt1.Rows(j)("ordre") = xordre And _
                   dtt1.Rows(j)("DateO") >= xdat1 And dtt1.Rows(j)("DateO") <= xdat2 And xordre <> 20 Then

                    tab2(0) = 0
                    tab2(1) = xcodeD
                    ' tab2 sums foreign amounts and tab3 their DH values for each currency, stored
                    ' at offset i + 2.
                    tab2(i + 2) = tab2(i + 2) + dtt1.Rows(j)("MontantAcheté")

                    tab3(i + 2) = tab3(i + 2) + dtt1.Rows(j)("ContreValDH")
                    i1 = i1 + 1
                End If
            Next
            xcoursA = 0
            xcoursA = T(3, i)
            dtt.Rows(i)("dat1") = xdat1
            dtt.Rows(i)("dat2") = xdat2
            ' The average buy rate is the DH total over the foreign total, e.g. 10800 / 1000 =
            ' 10.8, and for ordre 6, 7, 8 and 14 it becomes 0.108; with no purchases the Devise
            ' buy rate is kept undivided.
            If tab2(i + 2) > 0 Then
                xcoursA = tab3(i + 2) / tab2(i + 2)
                If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then xcoursA /= 100
            End If
            dtt.Rows(i)("CoursA") = xcoursA
            dtt.Rows(i)("ordre") = xordre
            dtt.Rows(i)("devise") = xcodeD
            dtt.Rows(i)("achat") = tab2(i + 2)
            dtt.Rows(i)("totach") = tab3(i + 2)

        Next
        ' The command builder derives update commands from dta's select, and Update writes the
        ' changed tmpD rows back through cnx.
        cmdb = New OleDb.OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpD")


        sql = "select * from Vente "
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        If In0 = 1 Then cmd1.Connection = cnx1
        If In0 = 2 Then cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "Vente")

        dtt1 = dts1.Tables("Vente")
        nb = dtt1.Rows.Count
        iV = nb

        For s As Integer = 0 To 15
            tab4(s) = 0
        Next

        For i As Integer = 0 To 15
            xordre = T(1, i)
            xcodeD = T(2, i)
            tab2(i + 2) = 0
            tab3(i + 2) = 0
            xcommis = 0
            For j = 0 To nb - 1
                If dtt1.Rows(j)("ordre") = xordre And _
                   dtt1.Rows(j)("DateO") >= xdat1 And dtt1.Rows(j)("DateO") <= xdat2 And xordre <> 20 Then
                    tab2(0) = 0
                    tab2(1) = xcodeD
                    tab2(i + 2) = tab2(i + 2) + dtt1.Rows(j)("MontantVendu")
                    tab3(i + 2) = tab3(i + 2) + dtt1.Rows(j)("ContreValDH")
                    ' Each sale's margin is added to tab4(i), using the row's own CoursA when
                    ' present and otherwise the Devise buy rate T(3, i). Only positive gaps count,
                    ' e.g. 500 sold at 11.0 against 10.8 adds 100.
                    If Not IsDBNull(dtt1.Rows(j)("CoursA")) Then
                        If dtt1.Rows(j)("CoursAppliqué") - dtt1.Rows(j)("CoursA") > 0 Then
                            tab4(i) = tab4(i) + (dtt1.Rows(j)("MontantVendu") * (dtt1.Rows(j)("CoursAppliqué") - dtt1.Rows(j)("CoursA")))
                        End If

                    Else
                        If (dtt1.Rows(j)("CoursAppliqué") - T(3, i)) > 0 Then
                            tab4(i) = tab4(i) + (dtt1.Rows(j)("MontantVendu") * (dtt1.Rows(j)("CoursAppliqué") - T(3, i)))
                        End If
                    End If
                End If
            Next
            xcoursV = 0
            xcoursV = T(4, i)
            dtt.Rows(i)("dat1") = xdat1
            dtt.Rows(i)("dat2") = xdat2
            ' The average sell rate falls back to the Devise sell rate when nothing was sold. The
            ' divide by 100 for ordre 6, 7, 8 and 14 is applied after this test, so it also
            ' applies to that fallback.
            If tab2(i + 2) > 0 Then
                xcoursV = tab3(i + 2) / tab2(i + 2)

            End If
            If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then
                xcoursV = xcoursV / 100
            End If
            dtt.Rows(i)("CoursV") = xcoursV
            dtt.Rows(i)("ordre") = xordre
            dtt.Rows(i)("devise") = xcodeD
            dtt.Rows(i)("vente") = tab2(i + 2)
            dtt.Rows(i)("totvent") = tab3(i + 2)
        Next

        cmdb = New OleDb.OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpD")

        ' Bank sales use the same matching and averaging as counter sales, filling ventBnk, totBnk
        ' and CoursBnk.
        sql = "select * from Banque "
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        If In0 = 1 Then cmd1.Connection = cnx1
        If In0 = 2 Then cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "Banque")
        dtt1 = dts1.Tables("Banque")
        nb = dtt1.Rows.Count

        iB = nb
        For i As Integer = 0 To 15
            xordre = T(1, i)
            xcodeD = T(2, i)
            tab2(i + 2) = 0
            tab3(i + 2) = 0
            For j = 0 To nb - 1
                If dtt1.Rows(j)("ordre") = xordre And dtt1.Rows(j)("DateO") >= xdat1 And dtt1.Rows(j)("DateO") <= xdat2 And xordre <> 20 Then
                    tab2(0) = 0
                    tab2(1) = xcodeD
                    tab2(i + 2) = tab2(i + 2) + dtt1.Rows(j)("MontantVendu")
                    tab3(i + 2) = tab3(i + 2) + dtt1.Rows(j)("ContreValDH")
                    If Not IsDBNull(dtt1.Rows(j)("CoursA")) Then
                        If (dtt1.Rows(j)("CoursAppliqué") - dtt1.Rows(j)("CoursA")) > 0 Then
                            tab4(i) = tab4(i) + (dtt1.Rows(j)("MontantVendu") * (dtt1.Rows(j)("CoursAppliqué") - dtt1.Rows(j)("CoursA")))
                        End If
                    Else
                        If dtt1.Rows(j)("CoursAppliqué") - T(3, i) > 0 Then
                            tab4(i) = tab4(i) + (dtt1.Rows(j)("MontantVendu") * (dtt1.Rows(j)("CoursAppliqué") - T(3, i)))
                        End If
                    End If
                End If
            Next
            X = 0
            X = T(4, i) 'coursV
            dtt.Rows(i)("dat1") = xdat1
            dtt.Rows(i)("dat2") = xdat2
            X = T(4, i)
            If tab2(i + 2) > 0 Then
                X = tab3(i + 2) / tab2(i + 2)

                If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 And tab2(i + 2) > 0 Then
                    X = tab3(i + 2) / tab2(i + 2) / 100
                End If
            End If
            dtt.Rows(i)("CoursBNK") = X
            dtt.Rows(i)("ordre") = xordre
            dtt.Rows(i)("devise") = xcodeD
            dtt.Rows(i)("ventBnk") = tab2(i + 2)
            dtt.Rows(i)("totBnk") = tab3(i + 2)
            If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then
            End If
            ' When the bank and counter quantities together equal the quantity bought, the
            ' commission is the DH gain: e.g. bought 1000 for 10800, sold 600 for 6600 and 400 for
            ' 4360 gives 10960 - 10800 = 160.
            If dtt.Rows(i)("ventBnk") + dtt.Rows(i)("vente") = dtt.Rows(i)("achat") Then
                dtt.Rows(i)("Commis") = (dtt.Rows(i)("totvent") + dtt.Rows(i)("totBnk")) - dtt.Rows(i)("totach")
            Else
                ' Otherwise each channel that sold something contributes its quantity times the
                ' gap between its rate and CoursA, divided by 100 for ordre 6, 7, 8 and 14.
                If dtt.Rows(i)("ventBnk") > 0 And dtt.Rows(i)("vente") > 0 Then
                    dtt.Rows(i)("Commis") = (dtt.Rows(i)("vente") * (dtt.Rows(i)("CoursV") - dtt.Rows(i)("CoursA")))
                    dtt.Rows(i)("Commis") = dtt.Rows(i)("Commis") + (dtt.Rows(i)("ventBnk") * (dtt.Rows(i)("CoursBnk") - dtt.Rows(i)("CoursA")))
                    If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then dtt.Rows(i)("Commis") = dtt.Rows(i)("Commis") / 100
                End If
                If dtt.Rows(i)("ventBnk") > 0 And dtt.Rows(i)("vente") = 0 Then
                    dtt.Rows(i)("Commis") = (dtt.Rows(i)("ventBnk") * (dtt.Rows(i)("CoursBnk") - dtt.Rows(i)("CoursA")))
                    If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then dtt.Rows(i)("Commis") = (dtt.Rows(i)("ventBnk") * (dtt.Rows(i)("CoursBnk") - dtt.Rows(i)("CoursA"))) / 100
                End If
                If dtt.Rows(i)("ventBnk") = 0 And dtt.Rows(i)("vente") > 0 Then
                    dtt.Rows(i)("Commis") = (dtt.Rows(i)("vente") * (dtt.Rows(i)("CoursV") - dtt.Rows(i)("CoursA")))
                    If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then dtt.Rows(i)("Commis") = (dtt.Rows(i)("vente") * (dtt.Rows(i)("CoursV") - dtt.Rows(i)("CoursA"))) / 100
                End If
            End If
            ' If Commis is still 0, it is rebuilt from both channels without the divide by 100.
            If dtt.Rows(i)("Commis") = 0 Then
                If dtt.Rows(i)("vente") > 0 Then
                    dtt.Rows(i)("Commis") = (dtt.Rows(i)("vente") * (dtt.Rows(i)("CoursV") - dtt.Rows(i)("CoursA")))
                End If
                If dtt.Rows(i)("ventBnk") > 0 Then
                    dtt.Rows(i)("Commis") = dtt.Rows(i)("Commis") + _
                     (dtt.Rows(i)("ventBnk") * (dtt.Rows(i)("CoursBnk") - dtt.Rows(i)("CoursA")))
                End If
            End If
            ' Copies the establishment fields held on the form into every row.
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

        cmdb = New OleDb.OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpD")

        ' Reloads tmpD from cnx after the final save; Carchi then decides which report form is
        ' shown.
        sql = "select * from tmpD  order by ordre "
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "tmpD")
        dtt = dts.Tables("tmpD")
        If Carchi Then
            My.Forms.FComp1.Show()
        Else
            My.Forms.FCommisP.Show()
        End If

    End Sub

End Class
