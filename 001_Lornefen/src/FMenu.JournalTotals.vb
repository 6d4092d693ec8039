' Builds one day's per-currency journal into the tmpD table and also holds the main menu's button
' and timer handlers. totJrln reads Devise for each currency's code and default rates, then sums
' the Achat, Vente and Banque rows of that day per currency. It writes amounts, average rates and
' a commission into tmpD row by row, saving with dta.Update after each section. The data fields
' (sql, cmd/dta/dts/dtt, cmd1/dta1/dts1/dtt1, nb, tab2, tab3) are class-level and reused by
' totJrln and Timer2_Tick, so each one refills them before use. The other handlers mostly open
' forms, some after setting shared values such as xmois1 or xcas.
Imports System.Data.OleDb

Partial Public Class FMenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills tmpD rows 0 to 15 with purchase, till-sale and bank-sale totals for the date in xdate,
    ''' plus a commission and the establishment details per row.
    ''' </summary>
    Sub totJrln()
        Dim bvr(4, 16)
        Dim nord As Double = 0
        ' Both bounds equal xdate, so the DateO range tests below keep only rows of that single
        ' day.
        xdat1 = xdate
        xdat2 = xdate

        sql = "select * from tmpD  order by ordre "
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        ' Fill appends to any table already in the DataSet, so clearing first stops stale tmpD
        ' rows from being mixed in.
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

        ' Copies the first 17 Devise rows into bvr, whose first index picks ordre (1), code (2),
        ' purchase rate (3) or sale rate (4). Devise needs at least 17 rows or Rows(i) throws.
        For i = 0 To 16
            bvr(1, i) = dtt1.Rows(i).Item("ordre")
            bvr(2, i) = dtt1.Rows(i).Item("code")
            bvr(3, i) = dtt1.Rows(i).Item("AchatClientèle")
            bvr(4, i) = dtt1.Rows(i).Item("VenteClientèle")
        Next i
        ''''''''''''''''''''''''''''''''''''' Devise  '''''''''''''''''''''''
        sql = "select * from Achat where Err=False"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        nb = dtt1.Rows.Count

        Dim nbV, nbA, nbB

        nbV = nb

        ' Only indexes 0 to 15 are totalled. tmpD is written by position j, so it needs at least
        ' 16 rows, already ordered like Devise.
        For j = 0 To 15

            xordre = j
            xcodeD = bvr(2, j)

            tab2(j + 2) = 0
            tab3(j + 2) = 0

            For i = 0 To nb - 1

                ' A purchase counts when its ordre equals the loop index j and its date is xdate.
                ' For j in 0 to 15 the xordre <> 20 test is always true.
                If dtt1.Rows(i).Item("ordre") = xordre And dtt1.Rows(i).Item("DateO") >= xdat1 And dtt1.Rows(i).Item("DateO") <= xdat2 And xordre <> 20 Then


                    tab2(0) = 0
                    tab2(1) = xcodeD
                    tab2(j + 2) = tab2(j + 2) + dtt1.Rows(i).Item("MontantAcheté")
                    tab3(j + 2) = tab3(j + 2) + dtt1.Rows(i).Item("ContreValDH")
                    nbV = nbV + 1
                End If

            Next


            xcoursA = 0
            xcoursA = bvr(3, j)
            dtt.Rows(j).Item("dat1") = xdat1
            dtt.Rows(j).Item("dat2") = xdat2


            ' The average rate is DH value over currency amount. For example 2000 units bought for
            ' 21000 DH give 10.5. With no purchases, or a zero result, the Devise purchase rate is
            ' kept.
            If tab2(j + 2) > 0 Then xcoursA = tab3(j + 2) / tab2(j + 2)
            If xcoursA = 0 Then xcoursA = bvr(3, j)
            dtt.Rows(j).Item("CoursA") = xcoursA
            dtt.Rows(j).Item("ordre") = xordre

            dtt.Rows(j).Item("devise") = xcodeD
            dtt.Rows(j).Item("achat") = tab2(j + 2)

            dtt.Rows(j).Item("totach") = tab3(j + 2)

        Next
        ' The builder derives the UPDATE command from dta's select, so Update can write the
        ' changed tmpD rows back.
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpD")           '    Ack

        '''''''''''''''''''''''''''''' vente caisse ''''''''''''''''''''''''''''''''''''''''''''''
        sql = "select * from Vente  where Err=False"
        ' Same pass as the purchases, over Vente rows with Err=False and summing MontantVendu,
        ' giving CoursV, vente and totvent per currency.
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "Vente")
        dtt1 = dts1.Tables("Vente")
        nb = dtt1.Rows.Count
        nbA = nb

        For j = 0 To 15

            xordre = j
            xcodeD = bvr(2, j)

            tab2(j + 2) = 0
            tab3(j + 2) = 0

            For i = 0 To nb - 1

                If dtt1.Rows(i).Item("ordre") = xordre And dtt1.Rows(i).Item("DateO") >= xdat1 And dtt1.Rows(i).Item("DateO") <= xdat2 And xordre <> 20 Then

                    tab2(0) = 0
                    tab2(1) = xcodeD
                    tab2(j + 2) = tab2(j + 2) + dtt1.Rows(i).Item("MontantVendu")
                    tab3(j + 2) = tab3(j + 2) + dtt1.Rows(i).Item("ContreValDH")
                End If

            Next
            xcoursV = 0
            xcoursV = bvr(4, j)
            dtt.Rows(j).Item("dat1") = xdat1
            dtt.Rows(j).Item("dat2") = xdat2


            If tab2(j + 2) > 0 Then xcoursV = tab3(j + 2) / tab2(j + 2)
            If xcoursV = 0 Then xcoursV = bvr(4, j)

            dtt.Rows(j).Item("CoursV") = xcoursV
            dtt.Rows(j).Item("ordre") = xordre
            dtt.Rows(j).Item("devise") = xcodeD
            dtt.Rows(j).Item("vente") = tab2(j + 2)
            dtt.Rows(j).Item("totvent") = tab3(j + 2)
        Next
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpD")           '    Ack

        ''''''''''''''''''''''''''''''''''''''''''''' Banque '''''''''''''''''''''''
        sql = "select * from Banque "
        ' Bank rows are read without an Err filter. Unlike the two passes above, they are matched
        ' on the Devise ordre held in bvr(1, j), not on the index j.
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "Banque")
        dtt1 = dts1.Tables("Banque")
        nb = dtt1.Rows.Count
        nbB = nb

        For j = 0 To 15

            xordre = bvr(1, j)
            xcodeD = bvr(2, j)

            tab2(j + 2) = 0
            tab3(j + 2) = 0

            For i = 0 To nb - 1
                If dtt1.Rows(i).Item("ordre") = xordre And dtt1.Rows(i).Item("DateO") >= xdat1 And dtt1.Rows(i).Item("DateO") <= xdat2 And xordre <> 20 Then

                    tab2(0) = 0
                    tab2(1) = xcodeD
                    tab2(j + 2) = tab2(j + 2) + dtt1.Rows(i).Item("MontantVendu")
                    tab3(j + 2) = tab3(j + 2) + dtt1.Rows(i).Item("ContreValDH")
                End If
            Next
            '''''''''''''''''''''''''''''''''
            Dim CoursV As Double = 0

            CoursV = bvr(4, j)

            dtt.Rows(j).Item("dat1") = xdat1
            dtt.Rows(j).Item("dat2") = xdat2

            ' The bank average rate falls back to the Devise sale rate bvr(4, j) when there are no
            ' bank sales.
            If tab2(j + 2) > 0 Then CoursV = tab3(j + 2) / tab2(j + 2)
            If CoursV = 0 Then CoursV = bvr(4, j)

            If xordre = 6 Or xordre = 7 Or xordre = 8 Then
            End If
            dtt.Rows(j).Item("CoursBNK") = CoursV

            dtt.Rows(j).Item("ordre") = xordre
            dtt.Rows(j).Item("devise") = xcodeD
            dtt.Rows(j).Item("ventBnk") = tab2(j + 2)
            dtt.Rows(j).Item("totBnk") = tab3(j + 2)



            xcommis = 0
            ' Reads back the CoursA and CoursV that the purchase and sale passes stored in this
            ' same tmpD row.
            xcoursA = dtt.Rows(j).Item("CoursA")
            xcoursV = dtt.Rows(j).Item("CoursV")
            If xcoursA = 0 Then xcoursA = bvr(3, j)
            If xcoursV = 0 Then xcoursV = bvr(3, j)



            ' The bank part of the commission is bank amount times (bank rate minus purchase
            ' rate). For example 500 units at 10.6 against 10.2 give 200.
            xcommis = (dtt.Rows(j).Item("VentBnk") * (CoursV - xcoursA))

            ' For ordre 6, 7 and 8 the rates and the bank commission are divided by 100.
            If xordre = 6 Or xordre = 7 Or xordre = 8 Then
                xcoursA = xcoursA / 100
                xcoursV = xcoursV / 100
                CoursV = CoursV / 100
                xcommis = xcommis / 100
            End If

            ' The till part is sold amount times (sale rate minus purchase rate). For example 1000
            ' units at 10.5 against 10.2 give 300, so with the bank example Commis would be 500.
            nord = (dtt.Rows(j).Item("Vente") * (xcoursV - xcoursA))
            If xordre = 6 Or xordre = 7 Or xordre = 8 Then
                nord = nord / 100
            End If
            xcommis = xcommis + nord

            dtt.Rows(j).Item("Commis") = xcommis

            ' Establishment details come from class-level values and are stamped on each currency
            ' row for the report.
            dtt.Rows(j).Item("NomEtab") = xEtablis
            dtt.Rows(j).Item("AdressEtab") = AdressEtab
            dtt.Rows(j).Item("NumAutorise") = codEtablis
            dtt.Rows(j).Item("VilleEtab") = xvilleE
            dtt.Rows(j).Item("Tél") = xTel
            'Fax
            dtt.Rows(j).Item("Fax") = xFax
            dtt.Rows(j).Item("RC") = xRC
            dtt.Rows(j).Item("IF") = xIF
            dtt.Rows(j).Item("ICE") = xICE
            dtt.Rows(j).Item("CNSS") = xCNSS

            dtt.Rows(j).Item("patente") = xPatente
            dtt.Rows(j).Item("Compte") = xCompte
            dtt.Rows(j).Item("Capital") = XCapital

        Next
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpD")           '    Ack

        ' After Etab runs, the same establishment fields are copied again onto every tmpD row, not
        ' only rows 0 to 15, then saved.
        Etab()
        For j = 0 To dtt.Rows.Count - 1

            dtt.Rows(j).Item("NomEtab") = xEtablis
            dtt.Rows(j).Item("AdressEtab") = AdressEtab
            dtt.Rows(j).Item("NumAutorise") = codEtablis
            dtt.Rows(j).Item("VilleEtab") = xvilleE
            dtt.Rows(j).Item("Tél") = xTel
            'Fax
            dtt.Rows(j).Item("Fax") = xFax
            dtt.Rows(j).Item("RC") = xRC
            dtt.Rows(j).Item("IF") = xIF
            dtt.Rows(j).Item("ICE") = xICE
            dtt.Rows(j).Item("CNSS") = xCNSS

            dtt.Rows(j).Item("patente") = xPatente
            dtt.Rows(j).Item("Compte") = xCompte
            dtt.Rows(j).Item("Capital") = XCapital
        Next
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpD")           '    Ack
    End Sub

    Private Sub BImprimM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BImprimM.Click
        Dim A As String = ""

        ' An empty or cancelled input returns an empty string and does nothing.
        A = InputBox("Donner le mois:", "Imprimés Mensuels")
        If A <> "" Then

            ' Val reads the leading number, so "3x" gives 3 and text gives 0. Only 1 to 12 goes
            ' on.
            xmois1 = Val(A)
            If xmois1 > 0 And xmois1 < 13 Then

                ' All FRelevM builders run for the month before any report form is shown.
                FRelevM.relevA(xmois1)
                FRelevM.relevV(xmois1)
                FRelevM.Dot1(xmois1)
                FRelevM.Dot2(xmois1)
                FRelevM.Dot3(xmois1)
                FRelevM.Dot4(xmois1)

                FRelevM.recap(xmois1)
                FRelevM.ReleveBnk(xmois1)


                FRelVP.Show()
                FRelAP.Show()
                FDot1.Show()
                FDot2.Show()
                FDot3.Show()
                FDot4.Show()
                FRecap.Show()
                FRelevBNK.Show()
            End If
        End If
    End Sub

    Private Function vbMinimized() As FormWindowState
    End Function

    Private Sub Bcommis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bcommis.Click

        FCommis23.Show()

    End Sub

    Private Sub BDevise_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BDevise.Click
        ' The menu is hidden while the currency editor is open.
        Me.Hide()
        FModDevise.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        FConsA.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        FConsV.Show()
    End Sub

    Private Sub Bcaisse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bcaisse.Click
        FCaisseJ.Show()
    End Sub

    ''' <summary>
    ''' Takes a snapshot of each currency's till balance into C30j once a day at 17:00:00.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        ' Characters 12 to 19 of Now's text are the time when the date prints as dd/MM/yyyy. The
        ' match holds only during that one second, so the timer interval decides whether, and how
        ' many times, a snapshot is added.
        If Mid(Now, 12, 8) = "17:00:00" Then

            sql = "select * from Devise order by ordre"
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Devise")
            dtt1 = dts1.Tables("Devise")
            nb = dtt1.Rows.Count

            sql = "select * from C30j "
            dts.Clear()
            cmd = New OleDbCommand(sql)
            dta = New OleDbDataAdapter(cmd)
            cmd.Connection = cnx
            dta.Fill(dts, "C30j")
            dtt = dts.Tables("C30j")
            nb1 = dtt.Rows.Count


            ' A single new C30j row gets the date, the hour and every currency's caisse value.
            dtr = dts.Tables("C30j").NewRow

            For i = 0 To nb - 1
                dtr("DateO") = Today
                dtr("Heure") = "17:00:00"
                ' Column i+3 takes the caisse of the i-th Devise row in ordre order, so C30j needs
                ' one column per Devise row after its first three.
                dtr.Item(i + 3) = dtt1.Rows(i).Item("caisse")
            Next
            dts.Tables("C30j").Rows.Add(dtr)
            cmdb = New OleDbCommandBuilder(dta)
            dta.Update(dts, "C30j")           '    Ack

        End If
    End Sub


    Private Sub SaisieToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaisieToolStripMenuItem.Click
        ' xcas is the only difference between the two Saisie menu items: 1 here and 2 below, set
        ' before FModif is shown.
        xcas = 1
        FModif.Show()
    End Sub

    Private Sub SaisieToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaisieToolStripMenuItem1.Click
        xcas = 2
        FModif.Show()
    End Sub

    Private Sub BSCuisse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BSCuisse.Click
        FSuivCais.Show()
    End Sub

End Class
