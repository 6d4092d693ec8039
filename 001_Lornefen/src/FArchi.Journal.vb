' Builds a currency journal for a date range: the journal button empties the scratch table
' tmpachat, refills it with purchase and sale rows dated between the two pickers, then sums bought
' and sold amounts per currency into TOTDVJ before opening the journal form. When the selected
' year xan differs from the current year, connectAncien is called and the Achat, vente and
' currency reads use cnx1; tmpachat and TOTDVJ are always read and written through cnx. The
' pickers copy their values into text boxes, which dtail parses back. The other buttons start the
' bank and commission routines, passing the chosen dates through shared fields such as xdat1 and
' xdat2.
Partial Public Class FArchi
    Inherits System.Windows.Forms.Form

    Private Sub DT1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DT1.ValueChanged
        ' Assigning the Date to Text converts it to the current culture's date format, and dtail
        ' reads it back with DateValue, so the text box must stay parseable as a date.
        TDate1.Text = DT1.Value
    End Sub

    Private Sub DT2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DT2.ValueChanged
        TDate2.Text = DT2.Value
    End Sub

    ''' <summary>
    ''' The three stages must stay in order: empty tmpachat, refill it from Achat and vente, then
    ''' reread it sorted by Heure and total it per currency into TOTDVJ.
    ''' </summary>
    Private Sub BJournal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BJournal.Click
        Dim nbligne, codt, dateop, natop, libop, montop, montachat, montvent, codj, codcli, noms, echea, dateE, dateret, exig As String
        Dim retenup As String
        Dim nature, tva As String
        Dim xtva As Double
        Dim debit, credit As Double
        Dim datej, datef, anc, natopCaissM As Object
        Dim cumul, cumulac, cumulv As Double
        Dim i, j As Integer
        Dim xrow As Integer
        Dim xsom As Double
        Dim codescap, cex As String
        Dim gg As Integer
        Dim anc1, nbenrg1, datej1, datef1, a, ordre, xcont As Integer
        Dim ii As Object
        Timer1.Enabled = True
        ' a = 1 routes the reads below to cnx1 and a = 2 routes them to cnx; the same test is
        ' repeated before the Achat read.
        If xan <> Year(Today) Then
            connectAncien(xan)
            a = 1
        Else
            a = 2
        End If
        xdate = DT1.Value
        ' xdat1 drops the time of day, but xdat2 keeps DT2's full value, so the upper bound is the
        ' picker's exact moment on the end day.
        xdat1 = DT1.Value.Date
        xdat2 = DT2.Value
        ' Years from 2017 on read the Devise table and earlier years read Device; both are loaded
        ' under the DataSet name "Devise".
        If xan >= 2017 Then
            sql = "select * from Devise order by ordre "
        Else
            sql = "select * from Device order by ordre "
        End If
        dts.Clear()
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        If a = 1 Then cmd.Connection = cnx1
        If a = 2 Then cmd.Connection = cnx
        dta.Fill(dts, "Devise")
        dtt = dts.Tables("Devise")
        n1 = dtt.Rows.Count
        ' Indexes 0 to 15 give 16 slots, so the currency table must return at least 16 rows or
        ' dtt.Rows(i) throws; index i then names the same currency in tabDevise, tabDc and TOTDVJ
        ' row i below.
        Dim tabDc(15)
        For i = 0 To 15
            tabDevise(i) = dtt.Rows(i)("Code")
            tabDc(i) = dtt.Rows(i).Item("devise")
        Next

        Call Etab()
        '
        sql = "select * from tmpachat order by Heure"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)

        cmd1.Connection = cnx
        dta1.Fill(dts1, "tmpachat")
        dtt1 = dts1.Tables("tmpachat")
        nb1 = dtt1.Rows.Count
        ' Delete only marks each row, and the rows stay in the collection until changes are
        ' accepted, so the forward loop reaches every row; the Update below turns the marks into
        ' DELETE statements.
        If nb1 > 0 Then
            For ii = 0 To nb1 - 1

                dtt1.Rows(ii).Delete()
            Next
            ' The command builder derives DELETE and INSERT commands from the select, which
            ' requires tmpachat to expose a primary key or unique column.
            cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "tmpachat")
        End If


        If xan <> Year(Today) Then
            connectAncien(xan)
            a = 1
        Else
            a = 2
        End If
        ' The archive read takes every Achat row, while the current-year read keeps only rows with
        ' Err = False; the date range is checked in the loop, not in SQL.
        If a = 1 Then sql = "select * from Achat"
        If a = 2 Then sql = "select * from Achat  where Err=False "
        dts.Clear()
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        If a = 1 Then cmd.Connection = cnx1
        If a = 2 Then cmd.Connection = cnx
        dta.Fill(dts, "Achat")
        dtt = dts.Tables("Achat")
        nb = dtt.Rows.Count

        For i = 0 To nb - 1

            ' With DT1 on 1 March and DT2 on 3 March at 18:00, a purchase dated 2 March is copied
            ' and one dated 4 March is skipped.
            If dtt.Rows(i).Item("DateO") >= xdat1 And dtt.Rows(i).Item("DateO") <= xdat2 Then
                dtr1 = dts1.Tables("tmpachat").NewRow
                dtr1("DateO") = dtt.Rows(i).Item("DateO")
                dtr1("Heure") = dtt.Rows(i).Item("Heure")
                dtr1("NatureDevise") = dtt.Rows(i).Item("NatureDevise")
                dtr1("MontantAcheté") = dtt.Rows(i).Item("MontantAcheté")
                ' Purchases store zero as the sold amount and sales store zero as the bought
                ' amount, so each scratch row adds to one side of the per-currency totals only.
                dtr1("Montantvendu") = 0
                dtr1("CoursAppliqué") = dtt.Rows(i).Item("CoursAppliqué")
                dtr1("ContreValDH") = dtt.Rows(i).Item("ContreValDH")
                dtr1("Numborderau") = dtt.Rows(i).Item("Numborderau")
                dtr1("NumBT") = dtt.Rows(i).Item("NumBT")
                dtr1("Ordre") = dtt.Rows(i).Item("Ordre")
                dtr1("CodeD") = dtt.Rows(i).Item("CodeD")
                dtr1("Client") = dtt.Rows(i).Item("Client")
                dtr1("Pièce") = dtt.Rows(i).Item("Pièce")
                dtr1("Cédants") = dtt.Rows(i).Item("Cédants")
                ' The establishment details in shared fields are repeated on every row, so each
                ' copied row carries the header data alongside the operation.
                dtr1("NomEtab") = xEtablis
                dtr1("AdressEtab") = AdressEtab
                dtr1("NumAutorise") = codEtablis
                dtr1("VilleEtab") = xvilleE
                dtr1("Tél") = xTel
                dtr1("Fax") = xFax
                dtr1("RC") = xRC
                dtr1("IF") = xIF
                dtr1("ICE") = xICE
                dtr1("CNSS") = xCNSS
                dtr1("patente") = xPatente
                dtr1("Compte") = xCompte
                dtr1("Capital") = XCapital
                dts1.Tables("tmpachat").Rows.Add(dtr1)

            End If
        Next
        ' A single Update after the loop inserts all the purchase rows at once.
        cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "tmpachat")
        '
        If a = 1 Then sql = "select * from vente"
        If a = 2 Then sql = "select * from vente  where Err=False"
        dts.Clear()
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        If a = 1 Then cmd.Connection = cnx1
        If a = 2 Then cmd.Connection = cnx
        dta.Fill(dts, "vente")
        dtt = dts.Tables("vente")
        nb = dtt.Rows.Count

        For i = 0 To nb - 1

            If dtt.Rows(i).Item("DateO") >= xdat1 And dtt.Rows(i).Item("DateO") <= xdat2 Then
                dtr1 = dts1.Tables("tmpachat").NewRow
                dtr1("DateO") = dtt.Rows(i).Item("DateO")
                dtr1("Heure") = dtt.Rows(i).Item("Heure")
                dtr1("NatureDevise") = dtt.Rows(i).Item("NatureDevise")
                dtr1("MontantVendu") = dtt.Rows(i).Item("MontantVendu")
                dtr1("MontantAcheté") = 0
                dtr1("CoursAppliqué") = dtt.Rows(i).Item("CoursAppliqué")
                dtr1("ContreValDH") = dtt.Rows(i).Item("ContreValDH")
                dtr1("Numborderau") = dtt.Rows(i).Item("Numborderau")
                dtr1("NumBT") = dtt.Rows(i).Item("NumBT")
                dtr1("Ordre") = dtt.Rows(i).Item("Ordre")
                dtr1("CodeD") = dtt.Rows(i).Item("CodeD")
                dtr1("Client") = dtt.Rows(i).Item("Client")
                dtr1("Cédants") = dtt.Rows(i).Item("Cédants")
                dtr1("Pièce") = dtt.Rows(i).Item("Pièce")
                dtr1("NomEtab") = xEtablis
                dtr1("AdressEtab") = AdressEtab
                dtr1("NumAutorise") = codEtablis
                dtr1("VilleEtab") = xvilleE
                dtr1("Tél") = xTel
                dtr1("Fax") = xFax
                dtr1("RC") = xRC
                dtr1("IF") = xIF
                dtr1("ICE") = xICE
                dtr1("CNSS") = xCNSS
                dtr1("patente") = xPatente
                dtr1("Compte") = xCompte
                dtr1("Capital") = XCapital
                dts1.Tables("tmpachat").Rows.Add(dtr1)
                ' Sale rows are saved one at a time inside the loop, so rows already inserted stay
                ' in tmpachat if a later row fails.
                cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
                dta1.Update(dts1, "tmpachat")
            End If
        Next

        ' Rereading tmpachat sorted by Heure replaces the in-memory rows with the merged purchases
        ' and sales as stored.
        dts1.Clear()
        sql = "select * from tmpachat order by Heure"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)

        cmd1.Connection = cnx
        dta1.Fill(dts1, "tmpachat")
        dtt1 = dts1.Tables("tmpachat")
        nb = dtt1.Rows.Count
        '
        xmontantAch = 0
        xmontantVent = 0
        sql = "select * from TOTDVJ order by ordre "
        dts.Clear()
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "TOTDVJ")
        dtt = dts.Tables("TOTDVJ")
        xrow = 0
        ' Rows are matched on the devise name, not on Code: two USD purchases of 100 and 50 and
        ' one USD sale of 30 give AchatJ 150 and VenteJ 30.
        For i = 0 To 15
            xcode = tabDevise(i)
            xdevise = tabDc(i)
            xordre = i
            xmontantAch = 0 : xmontantVent = 0
            rownum = i
            For ii = 0 To nb - 1
                If dtt1.Rows(ii).Item("NatureDevise") = xdevise Then
                    xmontantAch = xmontantAch + dtt1.Rows(ii).Item("MontantAcheté")
                    xmontantVent = xmontantVent + dtt1.Rows(ii).Item("MontantVendu")
                End If
            Next
            '
            dtt.Rows(i)("AchatJ") = 0
            dtt.Rows(i)("VenteJ") = 0
            If xmontantAch > 0 Or xmontantVent > 0 Then
                dtt.Rows(i)("AchatJ") = xmontantAch
                dtt.Rows(i)("VenteJ") = xmontantVent
            End If
            ' Update runs once per currency; rows that have not changed since the last call send
            ' nothing to the database.
            cmdb = New OleDb.OleDbCommandBuilder(dta)
            dta.Update(dts, "TOTDVJ")
        Next
        Call totJrlnA()
        Timer1.Enabled = False

        FJournal23.Show()


    End Sub
    '***********************************************
    '***************************
    Private Sub BBanque_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BBanque.Click
        ' Timer1 is turned on before the work is handed to bnkA, and this handler never turns it
        ' off.
        Timer1.Enabled = True
        Call bnkA()
    End Sub
    ''' <summary>
    ''' Parses the range from the text boxes, shows FPtpt and hides this form, sets the commission
    ''' flags and counters to their starting values, then calls com25 with the dates held in shared
    ''' fields.
    ''' </summary>
    Sub dtail()
        Dim mp1(), qt1(,) As Double
        qt1 = New Double(2, 15) {} : mp1 = New Double(15) {}
        EnvCompt = False
        Dim i, xrow As Integer
        Dim mc(,) As Object
        mc = New Object(4, 16) {}
        Dim retval
        Dim xlint As Integer
        Dim Noms(2) As String
        Dim codi, noms2 As String
        CommisGM = 0
        xlint = 0
        nbnb = 2
        FPtpt.Show()
        Me.Hide()
        ModCommis = 0
        EnvCompt = False
        ' DateValue keeps only the date part and throws if the text box holds something that is
        ' not a date.
        xdat1 = DateValue(TDate1.Text)
        xdat2 = DateValue(TDate2.Text)
        xdate = xdat1 : xdat4 = xdat2
        ' nbre counts whole days between the two dates: 1 March to 3 March gives 2, and the same
        ' day gives 0.
        nbre = DateDiff("d", xdat1, xdat2)
        Call com25()
    End Sub

    ''' <summary>
    ''' Zeroes local arrays, then passes the picker dates to FCommis23.commisf25 and shows FCommisP;
    ''' Timer1 is turned on here and never turned off.
    ''' </summary>
    Private Sub BCommis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BCommis.Click
        Dim Montant As String
        Dim qt1(,), q As Double
        Dim CoursAchat, xocc As Double
        Dim MontantAchatJ, MontantVentJ As Object
        qt1 = New Double(2, 15) {}
        EnvCompt = False
        Dim i, xrow, a As Integer
        Dim mc(,) As Object
        Dim aa, mm, jj, aa1, ss, annee, annee1 As Object
        mc = New Object(4, 16) {}
        Dim retval
        Dim xlint As Integer
        Dim Noms(2) As String
        Dim codi, noms2 As String
        xlint = 0
        Timer1.Enabled = True
        Dim nomEtab As String
        Dim k, j, l, b1, j1, r1, dv, occA, occV, EtatVide, xEtatVide As Object
        j = 0 : l = 0 : k = 0
        Dim nbA, nbV, nbF As Object
        nbA = 0 : nbV = 0 : nbF = 0
        a = Year(Today)
        EtatVide = 0
        Dim de2, CodeD, libD, nb1 As Integer
        Dim quant(,) As Object
        Dim Montach(), Montven(), Venfin(), Achfin() As Double
        quant = New Object(8, 15) {}
        Montven = New Double(15) {}
        For de2 = 0 To 15
            Montven(de2) = 0
        Next
        For nb1 = 0 To 15

            For j1 = 0 To 8
                quant(j1, nb1) = 0

            Next
        Next
        ' Unlike dtail, this reads the pickers directly, so xdat1 keeps its time of day here.
        xdat1 = DT1.Value : xdat2 = DT2.Value
        FCommis23.commisf25(xdat1, xdat2)
        FCommisP.Show()
    End Sub

End Class
