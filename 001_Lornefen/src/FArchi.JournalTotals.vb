' Builds period reports for the chosen year on the FArchi form. bnkA copies the Banque operations
' dated between DT1 and DT2 into TmpBanque and opens FBnkMP. totJrlnA fills the rows of tmpD with
' per-currency purchase, sale and bank totals, average rates and a commission figure. Both methods
' share the adapters, datasets and tables (cmd, dta, dts, dtt and their "1" counterparts), so each
' query overwrites what the previous one left there. totJrlnA reads xdat1 and xdat2 without
' setting them, so they must already hold the period, as bnkA sets them.
Option Explicit On
Imports System.Data.OleDb
Imports System.Math
Partial Public Class FArchi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The period comes from DT1 and DT2, and both bounds are inclusive in the filter below.
    ''' </summary>
    Public Sub bnkA()
        xdate = DT1.Value
        xdat1 = DT1.Value
        xdat2 = DT2.Value
        Dim x As Integer
        x = 0
        ' For any year other than the current one, connectAncien(xan) is called and Banque is read
        ' through cnx1; otherwise it is read through cnx, and x records which path was taken.
        If xan <> Year(Today) Then
            connectAncien(xan)
            x = 1
        Else
            x = 2
        End If
        sql = "select * from Banque "
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        If x = 1 Then cmd1.Connection = cnx1
        If x = 2 Then cmd1.Connection = cnx
        dta1.Fill(dts1, "Banque")
        dtt1 = dts1.Tables("Banque")
        nb = dtt1.Rows.Count

        sql = "select * from TmpBanque"
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "TmpBanque")
        dtt = dts.Tables("TmpBanque")
        nb1 = dtt.Rows.Count

        ' Delete only marks rows that were loaded from the database, so they stay in the
        ' collection and the forward index keeps working; the Update below then removes them all
        ' from TmpBanque before the new rows are added.
        For i As Object = 0 To nb1 - 1
            dtt.Rows(i).Delete()
        Next

        ' The command builder derives the insert and delete commands from the adapter's select
        ' statement, and Update needs them to write the marked rows back.
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "TmpBanque")
        For i As Object = 0 To nb - 1
            ' Only operations with DateO between xdat1 and xdat2 are copied; with 01/01 to 31/12
            ' of one year, every operation dated in that year passes.
            If dtt1.Rows(i)("DateO") >= xdat1 And dtt1.Rows(i)("DateO") <= xdat2 Then
                ' Table names in a DataSet are looked up without regard to case, so "tmpBanque"
                ' finds the "TmpBanque" table filled above.
                dtr = dts.Tables("tmpBanque").NewRow
                dtr.Item("Naturedevise") = dtt1.Rows(i)("NatureDevise")
                dtr.Item("DateO") = dtt1.Rows(i)("DateO")
                dtr.Item("Heure") = dtt1.Rows(i)("Heure")
                dtr.Item("Client") = dtt1.Rows(i)("Client")
                dtr.Item("MontantVendu") = dtt1.Rows(i)("MontantVendu")
                dtr.Item("CoursAppliqué") = dtt1.Rows(i)("CoursAppliqué")
                dtr.Item("ContreValDH") = dtt1.Rows(i)("ContreValDH")
                dts.Tables("tmpBanque").Rows.Add(dtr)
            End If
        Next

        ' One blank row is appended after the copied operations and saved with them before FBnkMP
        ' is shown.
        dtr = dts.Tables("tmpBanque").NewRow
        dts.Tables("tmpBanque").Rows.Add(dtr)
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpBanque")
        FBnkMP.Show()
    End Sub
    ''' <summary>
    ''' Writes into the first 16 rows of tmpD in ordre order, so tmpD must hold at least 16 rows and
    ''' Devise at least 17, or the row indexing throws.
    ''' </summary>
    Public Sub totJrlnA()

        Dim Xcoursbn As Double
        Dim nbr, nbrB, nbrV As Object
        Dim t(4, 16)
        Dim k As Integer
        k = 0
        sql = "select * from tmpD  order by ordre "
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "tmpD")
        dtt = dts.Tables("tmpD")
        nb2 = dtt.Rows.Count
        connectAncien(xan)
        sql = "select * from Devise order by ordre "
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dts1.Clear()
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")
        nb1 = dtt1.Rows.Count

        ' For each Devise row, t keeps 1 ordre, 2 code, 3 the table purchase rate and 4 the table
        ' sale rate; index 0 of the first dimension is unused.
        For i As Integer = 0 To 16
            t(1, i) = dtt1.Rows(i)("ordre")
            t(2, i) = dtt1.Rows(i)("code")
            t(3, i) = dtt1.Rows(i)("AchatClientèle")
            t(4, i) = dtt1.Rows(i)("VenteClientèle")
        Next

        sql = "select * from Achat"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dts1.Clear()
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        nb = dtt1.Rows.Count
        nbr = nb
        ' For each currency, tab2 accumulates the foreign amount and tab3 its dirham counter-value
        ' at offset i + 2, and both are reset first so no earlier total carries over.
        For i As Integer = 0 To 15
            xordre = t(1, i)
            xcodeD = t(2, i)
            tab2(i + 2) = 0
            tab3(i + 2) = 0

            For j As Object = 0 To nb - 1
                ' A currency whose ordre is 20 never matches, so its totals stay 0 and its rate
                ' falls back to the table rate.
                If dtt1.Rows(j)("ordre") = xordre And _
dtt1.Rows(j)("DateO") >= xdat1 And dtt1.Rows(j)("DateO") <= xdat2 And xordre <> 20 Then
                    tab2(0) = 0
                    tab2(1) = xcodeD
                    tab2(i + 2) += dtt1.Rows(j)("MontantAcheté")
                    tab3(i + 2) += dtt1.Rows(j)("ContreValDH")
                    nbr += 1
                End If
            Next
            xcoursA = 0
            xcoursA = t(3, i)
            dtt.Rows(i)("dat1") = xdat1
            dtt.Rows(i)("dat2") = xdat2
            ' The average purchase rate is counter-value divided by amount: 1000 bought for 10500
            ' gives 10.5. With no purchases in the period the division is skipped and the Devise
            ' rate is kept.
            If tab2(i + 2) > 0 Then xcoursA = tab3(i + 2) / tab2(i + 2)
            If xcoursA = 0 Then xcoursA = t(3, i)
            dtt.Rows(i)("CoursA") = xcoursA
            dtt.Rows(i)("ordre") = xordre
            dtt.Rows(i)("devise") = xcodeD
            dtt.Rows(i)("achat") = tab2(i + 2)
            dtt.Rows(i)("totach") = tab3(i + 2)

        Next

        ' Purchase figures are saved before the Vente pass reuses tab2, tab3 and dtt1.
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpD")
        sql = "select * from Vente "
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dts1.Clear()
        dta1.Fill(dts1, "Vente")
        dtt1 = dts1.Tables("Vente")
        nb = dtt1.Rows.Count
        nbrV = nb
        For i As Integer = 0 To 15
            xordre = t(1, i)
            xcodeD = t(2, i)
            tab2(i + 2) = 0
            tab3(i + 2) = 0

            For j As Object = 0 To nb - 1
                If dtt1.Rows(j)("ordre") = xordre And dtt1.Rows(j)("DateO") >= xdat1 And dtt1.Rows(j)("DateO") <= xdat2 And xordre <> 20 Then

                    tab2(0) = 0
                    tab2(1) = xcodeD
                    tab2(i + 2) += dtt1.Rows(j)("MontantVendu")
                    tab3(i + 2) += dtt1.Rows(j)("ContreValDH")
                End If
            Next

            xcoursv = 0
            xcoursv = t(4, i)
            dtt.Rows(i)("dat1") = xdat1
            dtt.Rows(i)("dat2") = xdat2
            ' Uses the same averaging as for purchases, based on sold amounts, and falls back to
            ' the table sale rate.
            If tab2(i + 2) > 0 Then xcoursv = tab3(i + 2) / tab2(i + 2)
            If xcoursv = 0 Then xcoursv = t(4, i)

            dtt.Rows(i)("CoursV") = xcoursv
            dtt.Rows(i)("ordre") = xordre
            dtt.Rows(i)("devise") = xcodeD
            dtt.Rows(i)("vente") = tab2(i + 2)
            dtt.Rows(i)("totvent") = tab3(i + 2)

        Next
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpD")
        sql = "select * from Banque "
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dts1.Clear()
        dta1.Fill(dts1, "Banque")
        dtt1 = dts1.Tables("Banque")
        nb = dtt1.Rows.Count
        nbrB = nb

        ' The Banque pass averages the bank sale rate the same way, then combines it with the
        ' purchase and sale rates already stored in the row.
        For i As Integer = 0 To 15
            xordre = t(1, i)
            xcodeD = t(2, i)
            tab2(i + 2) = 0
            tab3(i + 2) = 0

            For j As Object = 0 To nb - 1
                If dtt1.Rows(j)("ordre") = xordre And _
dtt1.Rows(j)("DateO") >= xdat1 And dtt1.Rows(j)("DateO") <= xdat2 And xordre <> 20 Then

                    tab2(0) = 0
                    tab2(1) = xcodeD
                    tab2(i + 2) += dtt1.Rows(j)("MontantVendu")
                    tab3(i + 2) += dtt1.Rows(j)("ContreValDH")

                End If
            Next

            Xcoursbn = 0
            Xcoursbn = t(4, i)
            dtt.Rows(i)("dat1") = xdat1
            dtt.Rows(i)("dat2") = xdat2
            If tab2(i + 2) > 0 Then Xcoursbn = tab3(i + 2) / tab2(i + 2)
            If Xcoursbn = 0 Then Xcoursbn = t(4, i)
            dtt.Rows(i)("CoursBNK") = Xcoursbn

            dtt.Rows(i)("ordre") = xordre
            dtt.Rows(i)("devise") = xcodeD
            dtt.Rows(i)("ventBnk") = tab2(i + 2)
            dtt.Rows(i)("totBnk") = tab3(i + 2)
            xcommis = 0
            xcoursA = dtt.Rows(i)("CoursA")
            xcoursv = dtt.Rows(i)("CoursV")
            If xcoursA = 0 Then xcoursA = t(3, i)
            If xcoursv = 0 Then xcoursv = t(3, i)
            ' Commission is the bank margin plus the counter margin. For example, ventBnk 200 at
            ' 10.6 against CoursA 10.5 gives 20, and Vente 300 at CoursV 10.7 gives 60, so Commis
            ' is 80.
            xcommis = dtt.Rows(i)("VentBnk") * (Xcoursbn - xcoursA)
            ' For ordre 6, 7 and 8, the rates and the bank margin are divided by 100, and xmt is
            ' divided by 100 as well.
            If xordre = 6 Or xordre = 7 Or xordre = 8 Then
                xcoursA = xcoursA / 100
                xcoursv = xcoursv / 100
                Xcoursbn = Xcoursbn / 100
                xcommis = xcommis / 100
            End If
            Dim xmt As Double
            xmt = dtt.Rows(i)("Vente") * (xcoursv - xcoursA)
            If xordre = 6 Or xordre = 7 Or xordre = 8 Then xmt /= 100
            xcommis += xmt
            dtt.Rows(i)("Commis") = xcommis
            ' Each tmpD row also receives the establishment details held in the shared variables.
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
        dta.Update(dts, "tmpD")

        ' tmpD is reloaded after the last save so dts and dtt hold the stored rows, in ordre
        ' order, for whatever reads them next.
        sql = "select * from tmpD  order by ordre "
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "tmpD")
        dtt = dts.Tables("tmpD")
    End Sub
    Private Sub FArchi_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Each activation reselects RBAch and hides TMT and Tcc again.
        RBAch.Checked = True
        TMT.Visible = False
        Tcc.Visible = False
    End Sub

    Private Sub FArchi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CBan.Items.Clear()
        ' CBan lists the years 2012 to 2100, and setting Tan to last year raises Tan_TextChanged
        ' when the text changes, which sets the date range.
        For I = 2012 To 2100
            CBan.Items.Add(I)
        Next
        Tan.Text = CStr(Year(Today) - 1)
    End Sub

    Private Sub Tan_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tan.TextChanged
        ' Val takes the leading number of the text. The dates are built as day/month/year strings,
        ' so 2023 gives 01/01/2023 to 31/12/2023, and they are converted to dates using the
        ' current culture.
        xan = Val(Tan.Text)
        DT1.Value = "01/01/" & xan
        DT2.Value = "31/12/" & xan
        TDate1.Text = "01/01/" & xan
        TDate2.Text = "31/12/" & xan
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Errors are ignored here, so the form still hides and FMenu still appears even if
        ' deconAncien fails.
        On Error Resume Next
        deconAncien()
        Timer1.Enabled = False
        Me.Hide()
        FMenu.Show()

    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
