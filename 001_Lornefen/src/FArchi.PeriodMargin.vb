' Computes, for one date period, per-currency totals and average rates for purchases, client sales
' and bank sales, writes them into the tmpD working table and adds the period's total commission
' to a running list. ComArchi reads the currency list from Devise, then makes three passes over
' Achat, Vente and Banque, each filtered by currency ordre and by DateO between xdat1 and xdat2,
' and saves tmpD after each pass. Row i of tmpD is paired with currency i, so later passes read
' the rates stored by earlier ones. The caller must set xdat1 and xdat2 first; each call stores
' one total at tabCAN(NbreJ) and advances NbreJ.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Partial Public Class FArchi
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Reads xdat1, xdat2 and the establishment fields from shared state and writes tmpD, tabCAN
    ''' and NbreJ; it returns nothing.
    ''' </summary>
    Sub ComArchi()
        ' C holds one column per currency for indexes 0 to 16: row 1 the ordre, row 2 the code,
        ' and rows 3 and 4 the default client buy and sell rates taken from Devise.
        Dim C(4, 16) As Object
        Dim TabImmob(2, 15) As Double
        Dim xnb As Object
        Dim xnb2 As Object
        Dim xb As Object
        Dim XBQ As Object
        Dim xeV As Object
        Dim Iannee As Integer
        Dim i As Integer
        Dim I1 As Integer
        Dim XI As Object
        Dim SolBanque(8, 15) As Object
        Dim XSolBq() As Double
        EnvCompt = False
        ' From here any failing statement, such as a missing row or column, stops the routine
        ' and the error is passed to the caller.
        On Error GoTo 0
        xnb = 0 : xnb2 = 0 : XBQ = 0 : xb = 0 : xeV = 0 : Iannee = Year(Today) : XI = 0
        ReDim XSolBq(0 To 15)
        For i = 0 To 15
            XSolBq(i) = 0
        Next
        For I1 = 0 To 15
            For XI = 0 To 8
                SolBanque(XI, I1) = 0
            Next
        Next
        ' The queries below read tmpD and Devise through cnx and read Achat, Vente and Banque
        ' through cnx1, so both connections must be usable after these calls.
        Call connectAncien(xan) : connect17()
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
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")
        nb1 = dtt1.Rows.Count
        ' Devise must return at least 17 rows ordered by ordre; with fewer rows, Rows(i) fails and
        ' the error reaches the caller.
        For i = 0 To 16
            C(1, i) = dtt1.Rows(i).Item("ordre")
            C(2, i) = dtt1.Rows(i).Item("code")
            C(3, i) = dtt1.Rows(i).Item("AchatClientèle")
            C(4, i) = dtt1.Rows(i).Item("VenteClientèle")
        Next i
        sql = "select * from Achat "
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dts1.Clear()
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        nb = dtt1.Rows.Count
        xnb = nb
        Dim B6 As Double = 0
        Dim B7 As Double = 0
        Dim CoursAch As Double = 0

        ' tmpD is loaded again into the cleared dataset; dts.Clear empties the table first, so
        ' Fill does not add a second copy of each row.
        sql = "select * from tmpD  order by ordre "
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "tmpD")
        dtt = dts.Tables("tmpD")

        ' First pass: for each of the first 16 currencies, total the amount bought into tab2 and
        ' its ContreValDH counter value into tab3, over purchases of that ordre dated from xdat1
        ' to xdat2 inclusive; ordre 20 never matches.
        For i = 0 To 15
            xordre = C(1, i) : xcodeD = C(2, i) : tab2(i + 2) = 0 : tab3(i + 2) = 0
            For XI = 0 To nb - 1
                ' VB And evaluates every operand, so each row's DateO is read even when its ordre
                ' does not match.
                If dtt1.Rows(XI).Item("ordre") = xordre And dtt1.Rows(XI).Item("DateO") >= xdat1 And dtt1.Rows(XI).Item("DateO") <= xdat2 And xordre <> 20 Then
                    tab2(0) = 0 : tab2(1) = xcodeD : tab2(i + 2) = tab2(i + 2) + dtt1.Rows(XI).Item("MontantAcheté") : tab3(i + 2) = tab3(i + 2) + dtt1.Rows(XI).Item("ContreValDH") : xnb = xnb + 1
                End If
            Next
            xcoursA = 0
            xcoursA = C(3, i)
            dtt.Rows(i).Item("dat1") = xdat1
            dtt.Rows(i).Item("dat2") = xdat2
            ' The buy rate is the average counter value per unit when there were purchases, and
            ' otherwise the Devise buy rate; for example, ContreValDH totalling 54000 for 5000
            ' units gives 10.8. For ordre 6, 7, 8 and 14, only the averaged rate is divided by
            ' 100.
            If tab2(i + 2) > 0 Then
                xcoursA = tab3(i + 2) / tab2(i + 2)
                If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then xcoursA = xcoursA / 100
            End If
            dtt.Rows(i).Item("CoursA") = xcoursA
            ' tmpD row i is overwritten with currency i's ordre and code, which keeps row i
            ' aligned with C for the later passes.
            dtt.Rows(i).Item("ordre") = xordre
            dtt.Rows(i).Item("devise") = xcodeD
            dtt.Rows(i).Item("achat") = tab2(i + 2)
            dtt.Rows(i).Item("totach") = tab3(i + 2)
        Next
        ' The command builder derives the write commands from the tmpD select, and Update saves
        ' the changed rows before dts1 is refilled.
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpD")
        '============================================TRAITEMENT VENTE
        sql = "select * from Vente"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dts1.Clear()
        dta1.Fill(dts1, "Vente")
        dtt1 = dts1.Tables("Vente")
        nb = dtt1.Rows.Count
        xeV = nb
        For i = 0 To 15
            XSolBq(i) = 0
        Next
        ' Second pass: the same filter is applied to sales, and MontantVendu and ContreValDH are
        ' totalled into the tab2 and tab3 slots, which are reset at the start of each currency.
        For i = 0 To 15
            xordre = C(1, i) : xcodeD = C(2, i) : tab2(i + 2) = 0 : tab3(i + 2) = 0
            xcommis = 0
            For XI = 0 To nb - 1
                If dtt1.Rows(XI).Item("ordre") = xordre And dtt1.Rows(XI).Item("DateO") >= xdat1 And dtt1.Rows(XI).Item("DateO") <= xdat2 And xordre <> 20 Then
                    tab2(0) = 0 : tab2(1) = xcodeD : tab2(i + 2) = tab2(i + 2) + dtt1.Rows(XI).Item("MontantVendu") : tab3(i + 2) = tab3(i + 2) + dtt1.Rows(XI).Item("ContreValDH")
                    If Not IsDBNull(dtt1.Rows(XI).Item("CoursA")) Then
                        If dtt1.Rows(XI).Item("CoursAppliqué") - dtt1.Rows(XI).Item("CoursA") > 0 Then
                            XSolBq(i) = XSolBq(i) + dtt1.Rows(XI).Item("MontantVendu") * (dtt1.Rows(XI).Item("CoursAppliqué") - dtt1.Rows(XI).Item("CoursA"))
                        End If
                    Else
                        If dtt1.Rows(XI).Item("CoursAppliqué") - C(3, i) > 0 Then
                            XSolBq(i) = XSolBq(i) + dtt1.Rows(XI).Item("MontantVendu") * (dtt1.Rows(XI).Item("CoursAppliqué") - C(3, i))
                        End If
                    End If
                End If
            Next
            xcoursV = 0
            xcoursV = C(4, i)
            dtt.Rows(i).Item("dat1") = xdat1
            dtt.Rows(i).Item("dat2") = xdat2
            ' The sell rate starts as the Devise sell rate and becomes the average when there were
            ' sales; unlike the buy rate, the division by 100 for ordre 6, 7, 8 and 14 also
            ' applies to the default.
            If tab2(i + 2) > 0 Then xcoursV = tab3(i + 2) / tab2(i + 2)
            If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then xcoursV = xcoursV / 100
            dtt.Rows(i).Item("CoursV") = xcoursV
            dtt.Rows(i).Item("ordre") = xordre
            dtt.Rows(i).Item("devise") = xcodeD
            dtt.Rows(i).Item("vente") = tab2(i + 2)
            dtt.Rows(i).Item("totvent") = tab3(i + 2)
        Next

        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpD")
        '==============TRAITEMENT  Banque
        sql = "select * from Banque"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dts1.Clear()
        dta1.Fill(dts1, "Banque")
        dtt1 = dts1.Tables("Banque")
        nb = dtt1.Rows.Count
        xb = nb
        ' Third pass: bank sales are totalled the same way from the Banque amounts and counter
        ' values.
        For i = 0 To 15
            xordre = C(1, i) : xcodeD = C(2, i) : tab2(i + 2) = 0 : tab3(i + 2) = 0
            For XI = 0 To nb - 1
                If dtt1.Rows(XI).Item("ordre") = xordre And dtt1.Rows(XI).Item("DateO") >= xdat1 And dtt1.Rows(XI).Item("DateO") <= xdat2 And xordre <> 20 Then
                    tab2(0) = 0 : tab2(1) = xcodeD : tab2(i + 2) = tab2(i + 2) + dtt1.Rows(XI).Item("MontantVendu") : tab3(i + 2) = tab3(i + 2) + dtt1.Rows(XI).Item("ContreValDH")
                    If Not IsDBNull(dtt1.Rows(XI).Item("CoursA")) Then
                        If dtt1.Rows(XI).Item("CoursAppliqué") - dtt1.Rows(XI).Item("CoursA") > 0 Then
                            XSolBq(i) = XSolBq(i) + dtt1.Rows(XI).Item("MontantVendu") * (dtt1.Rows(XI).Item("CoursAppliqué") - dtt1.Rows(XI).Item("CoursA"))
                        End If
                    Else
                        If dtt1.Rows(XI).Item("CoursAppliqué") - C(3, i) > 0 Then
                            XSolBq(i) = XSolBq(i) + dtt1.Rows(XI).Item("MontantVendu") * (dtt1.Rows(XI).Item("CoursAppliqué") - C(3, i))
                        End If
                    End If
                End If
            Next
            Dim coursvBK As Double = 0
            coursvBK = C(4, i)
            dtt.Rows(i).Item("dat1") = xdat1
            dtt.Rows(i).Item("dat2") = xdat2
            coursvBK = C(4, i)
            ' The bank rate is the average when bank sales exist, divided by 100 for ordre 6, 7, 8
            ' and 14; otherwise it stays at the undivided Devise sell rate.
            If tab2(i + 2) > 0 Then
                coursvBK = tab3(i + 2) / tab2(i + 2)
                If xordre = 6 Or xordre = 7 Or xordre = 8 Or (xordre = 14 And tab2(i + 2) > 0) Then coursvBK = tab3(i + 2) / tab2(i + 2) / 100
            End If
            dtt.Rows(i).Item("CoursBNK") = coursvBK
            dtt.Rows(i).Item("ordre") = xordre
            dtt.Rows(i).Item("devise") = xcodeD
            dtt.Rows(i).Item("ventBnk") = tab2(i + 2)
            dtt.Rows(i).Item("totBnk") = tab3(i + 2)
            If dtt.Rows(i).Item("ventBnk") + dtt.Rows(i).Item("vente") = dtt.Rows(i).Item("achat") Then
                dtt.Rows(i).Item("Commis") = dtt.Rows(i).Item("totvent") + dtt.Rows(i).Item("totBnk") - dtt.Rows(i).Item("totach")
            Else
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
            If dtt.Rows(i).Item("Commis") = 0 Then
                If dtt.Rows(i).Item("vente") > 0 Then dtt.Rows(i).Item("Commis") = dtt.Rows(i).Item("vente") * (dtt.Rows(i).Item("CoursV") - dtt.Rows(i).Item("CoursA"))
                If dtt.Rows(i).Item("ventBnk") > 0 Then dtt.Rows(i).Item("Commis") = dtt.Rows(i).Item("Commis") + dtt.Rows(i).Item("ventBnk") * (dtt.Rows(i).Item("CoursBnk") - dtt.Rows(i).Item("CoursA"))
            End If
            If dtt.Rows(i).Item("vente") = 0 And dtt.Rows(i).Item("ventBnk") = 0 Then dtt.Rows(i).Item("Commis") = 0
            If dtt.Rows(i).Item("ventBnk") = 0 And dtt.Rows(i).Item("vente") > 0 And dtt.Rows(i).Item("achat") = 0 Then
                dtt.Rows(i).Item("Commis") = dtt.Rows(i).Item("vente") * (dtt.Rows(i).Item("CoursV") - dtt.Rows(i).Item("CoursA"))
                If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then dtt.Rows(i).Item("Commis") = dtt.Rows(i).Item("vente") * (dtt.Rows(i).Item("CoursV") - dtt.Rows(i).Item("CoursA")) / 100
            End If
            ' This assignment replaces any Commis value set above: client sales times (CoursV
            ' minus CoursA) plus bank sales times (CoursBnk minus CoursA). For example, 1000 sold
            ' at 10.9 and 500 sold to the bank at 10.85, with CoursA 10.8, give 100 + 25 = 125.
            dtt.Rows(i).Item("Commis") = dtt.Rows(i).Item("vente") * (dtt.Rows(i).Item("CoursV") - dtt.Rows(i).Item("CoursA")) + dtt.Rows(i).Item("ventBnk") * (dtt.Rows(i).Item("CoursBnk") - dtt.Rows(i).Item("CoursA"))
            ' Every currency row also receives the establishment details held in shared fields, so
            ' any single row carries them.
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
        ' Saves the bank totals, commissions and establishment fields to tmpD.
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpD")

        '**********************************************' TOTAL DES COMMISSIONS
        xtotal = 0
        ' The total runs over every tmpD row, so any rows beyond the 16 written here add whatever
        ' Commis they already hold.
        For i = 0 To dtt.Rows.Count - 1
            xtotal = xtotal + dtt.Rows(i).Item("Commis")
        Next
        ' Each call stores one period total in tabCAN at index NbreJ and then advances the index;
        ' the caller must keep NbreJ within the bounds of tabCAN.
        tabCAN(NbreJ) = xtotal
        NbreJ = NbreJ + 1
        ' Both datasets are emptied so the next call starts with no cached rows.
        dts1.Clear()
        dts.Clear()
    End Sub
End Class
