' Rebuilds the ReleveBnk table as a per-bank monthly summary of the Banque operations dated in a
' chosen month of the current year. ReleveBnk is emptied first. Each bank read from CodeBnk is
' then matched against those operations by name or acronym, and for every ordre value from 0 to 15
' the matching amounts are totalled into one new row that also carries the establishment's
' details. The connection, datasets, adapters and establishment fields used here are declared
' outside this method and are only read or reused here. A final pass reloads ReleveBnk and drops
' any row whose amount is zero.
Partial Public Class FRelevM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' mm is the month number compared with month(dateO), so 1 to 12 selects January to December.
    ''' It is untyped, and CInt converts it when the query parameter is built, so a non-numeric
    ''' value fails there. For example, mm = 3 summarises the March operations of the current year.
    ''' </summary>
    Public Sub ReleveBnk(ByVal mm)

        ' cmb, nocmb and SigCmb are parallel arrays: the same index holds one bank's name, code
        ' and acronym. Their declared size is replaced by the ReDim once the bank count is known.
        Dim ArreR(15, 40), ArreV(15, 40), cmb(17), nocmb(17), SigCmb(17), NumBq As Object
        ' montant totals MontantVendu and contrevalD totals ContreValDH for the bank and ordre
        ' group being scanned. Both are reset before every group.
        Dim montant, contrevalD As Double
        montant = 0 : contrevalD = 0

        ' The month is kept in xmois1 because it is written into the Mois column of every
        ' generated row as well as used in the filter.
        xmois1 = mm
        ' The year always comes from today's date, so the chosen month is always read within the
        ' current calendar year. A month that has not yet begun finds only operations dated ahead
        ' of today.
        AnFin = Year(Today)

        For i = 1 To 40 : For j = 0 To 15 : ArreR(j, i) = 0 : Next j : Next i
        For i = 1 To 40 : For j = 0 To 15 : ArreV(j, i) = 0 : Next j : Next i

        FMenu.tmpA()

        ' Banks are read in Code order, which fixes the order in which their summary rows are
        ' inserted.
        sql = "select * from CodeBnk order by Code"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "CodeBnk")
        dtt1 = dts1.Tables("CodeBnk")
        ' If CodeBnk is empty, nb1 is 0 and the ReDim below makes the arrays empty. UBound(cmb) is
        ' then -1, so the per-bank loop never runs and ReleveBnk ends up empty.
        nb1 = dtt1.Rows.Count

        ' Reads every bank in Code order into slots 0 to nb1 - 1.
        ReDim cmb(nb1 - 1), nocmb(nb1 - 1), SigCmb(nb1 - 1)
        For j = 0 To nb1 - 1
            cmb(j) = dtt1.Rows(j).Item("Nom")
            nocmb(j) = dtt1.Rows(j).Item("CodeBnk")
            SigCmb(j) = dtt1.Rows(j).Item("Sigle")
        Next j

        ' Only Banque rows dated in that month of the current year are counted.
        sql = "select * from Banque where (month(dateO)=?) and (year(dateO)=?)"
        cmd1 = New OleDb.OleDbCommand(sql)
        ' OleDb binds parameters by position, not by name, so the month must be added first and
        ' the year second to match the two ? markers in the query.
        cmd1.Parameters.AddWithValue("@mois", CInt(xmois1))
        cmd1.Parameters.AddWithValue("@an", CInt(AnFin))
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Banque")
        dtt1 = dts1.Tables("Banque")
        ' nb1 now counts the Banque rows of the month. From here the bank count is known only
        ' through UBound(cmb).
        nb1 = dtt1.Rows.Count


        ' The whole ReleveBnk table is loaded, every month included, because the next steps clear
        ' it completely before the new summary is written.
        sql = "select * from ReleveBnk"
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "ReleveBnk")
        dtt = dts.Tables("ReleveBnk")
        nb = dtt.Rows.Count

        ' Delete on a freshly filled row only marks it as deleted and does not remove it from
        ' Rows. Because of this, the forward loop with fixed indices reaches every row.
        For m = 0 To nb - 1
            dtt.Rows(m).Delete()
        Next

        ' The command builder derives the DELETE and INSERT statements from the select query
        ' attached to dta. Update then sends one DELETE for each marked row, so every ReleveBnk
        ' row is gone before any new row is added.
        cmdb = New OleDb.OleDbCommandBuilder(dta)
        dta.Update(dts, "ReleveBnk")

        ' For each bank, the same scan-and-write step is repeated once per ordre value
        ' 0 to 15, giving at most 16 rows per bank.
        For k = 0 To UBound(cmb)
            ' Totals are cleared at the start of each bank so that sums never carry over from the
            ' previous bank.
            montant = 0
            contrevalD = 0
            ' The bank's CodeBnk value is kept in NumBq and written to each row produced for this
            ' bank.
            NumBq = nocmb(k)

            ' trouve records whether at least one operation matched the current bank and ordre
            ' value. It is reset before each of the sixteen groups.
            trouve = False

            ' Every operation of the month is scanned again for each bank and each ordre value, so
            ' the work grows with banks times 16 times operations.
            For i = 0 To nb1 - 1

                ' The parentheses group the three ways a row can belong to the bank: Client equals
                ' the bank name, Pièce equals its acronym, or Client equals its acronym. The ordre
                ' test then applies to all three. VB's Or and And evaluate both sides, so every
                ' column is read for every row.
                If (dtt1.Rows(i).Item("Client") = cmb(k) Or dtt1.Rows(i).Item("Pièce") = SigCmb(k) _
               Or dtt1.Rows(i).Item("Client") = SigCmb(k)) And dtt1.Rows(i).Item("ordre") = 0 Then

                    trouve = True
                    ' xcodeD is overwritten by each match, so the row written for the group keeps
                    ' the CodeD of the last matching operation in table order.
                    xcodeD = dtt1.Rows(i).Item("CodeD")
                    ' For example, two matching ordre 0 rows with MontantVendu 100 and 50 and
                    ' ContreValDH 1000 and 480 give montant 150 and contrevalD 1480.
                    montant = montant + dtt1.Rows(i).Item("MontantVendu")
                    contrevalD = contrevalD + dtt1.Rows(i).Item("ContreValDH")
                End If
            Next i

            ' A row is written only when something matched and the total is positive. A group
            ' whose amounts sum to zero or less adds nothing.
            If trouve = True And montant > 0 Then
                ' After the earlier Update, the deleted rows have been accepted and removed from
                ' the table, so new rows are appended to an otherwise empty ReleveBnk table.
                dtr = dts.Tables("ReleveBnk").NewRow
                dtr("Mois") = xmois1
                dtr("Annee") = AnFin
                dtr("CodeDevise") = xcodeD
                dtr("CodeBnk") = NumBq
                dtr("MontantDevise") = montant
                dtr("ContreValDH") = contrevalD
                ' The establishment columns come from the shared fields, so every row of the run
                ' repeats the same establishment details.
                dtr("NomEtab") = xEtablis
                dtr("AdressEtab") = AdressEtab
                dtr("NumAutorise") = codEtablis
                dtr("VilleEtab") = xvilleE
                dtr("Tél") = xTel
                dtr("Fax") = xFax
                dtr("RC") = xRC
                dtr("IF") = xIF
                dtr("ICE") = xICE
                dtr("CNSS") = xCNSS
                dtr("patente") = xPatente
                dtr("Compte") = xCompte
                dtr("Capital") = XCapital
                dts.Tables("ReleveBnk").Rows.Add(dtr)
                ' Each group is saved as soon as it is built. Update sends only rows still in the
                ' Added state, because rows saved earlier were already accepted. If a later save
                ' fails, the rows saved before it stay in the database.
                cmdb = New OleDb.OleDbCommandBuilder(dta)
                dta.Update(dts, "ReleveBnk")
            End If

            ' Clearing trouve after the write means a match from ordre 0 cannot cause an ordre 1
            ' row to be written.
            trouve = False

            montant = 0
            contrevalD = 0
            trouve = False
            For i = 0 To nb1 - 1

                ' Same matching rule for ordre 1: operations of the same bank with a different
                ' ordre never fall into this group's totals.
                If (dtt1.Rows(i).Item("Client") = cmb(k) Or dtt1.Rows(i).Item("Pièce") = SigCmb(k) _
                      Or dtt1.Rows(i).Item("Client") = SigCmb(k)) And dtt1.Rows(i).Item("ordre") = 1 Then

                    trouve = True

                    xcodeD = dtt1.Rows(i).Item("CodeD")
                    montant = montant + dtt1.Rows(i).Item("MontantVendu")
                    contrevalD = contrevalD + dtt1.Rows(i).Item("ContreValDH")
                End If
            Next i

            ' For example, if the only ordre 1 operation of the bank has MontantVendu 0, trouve
            ' becomes True but montant stays 0, and no row is written.
            If trouve = True And montant > 0 Then
                dtr = dts.Tables("ReleveBnk").NewRow
                dtr("Mois") = xmois1
                dtr("Annee") = AnFin
                dtr("CodeDevise") = xcodeD
                dtr("CodeBnk") = NumBq
                dtr("MontantDevise") = montant
                dtr("ContreValDH") = contrevalD
                dtr("NomEtab") = xEtablis
                dtr("AdressEtab") = AdressEtab
                dtr("NumAutorise") = codEtablis
                dtr("VilleEtab") = xvilleE
                dtr("Tél") = xTel
                dtr("Fax") = xFax
                dtr("RC") = xRC
                dtr("IF") = xIF
                dtr("ICE") = xICE
                dtr("CNSS") = xCNSS
                dtr("patente") = xPatente
                dtr("Compte") = xCompte
                dtr("Capital") = XCapital
                dts.Tables("ReleveBnk").Rows.Add(dtr)
                cmdb = New OleDb.OleDbCommandBuilder(dta)
                dta.Update(dts, "ReleveBnk")
            End If

            montant = 0
            contrevalD = 0
            trouve = False
            For i = 0 To nb1 - 1

                ' Operations with ordre 2 are totalled separately. A bank with operations under
                ' ordre 0 and ordre 2 therefore gets two rows, each with its own CodeDevise taken
                ' from that group's last match.
                If (dtt1.Rows(i).Item("Client") = cmb(k) Or dtt1.Rows(i).Item("Pièce") = SigCmb(k) _
               Or dtt1.Rows(i).Item("Client") = SigCmb(k)) And dtt1.Rows(i).Item("ordre") = 2 Then

                    trouve = True

                    xcodeD = dtt1.Rows(i).Item("CodeD")
                    montant = montant + dtt1.Rows(i).Item("MontantVendu")
                    contrevalD = contrevalD + dtt1.Rows(i).Item("ContreValDH")
                End If
            Next i

            If trouve = True And montant > 0 Then
                dtr = dts.Tables("ReleveBnk").NewRow
                dtr("Mois") = xmois1
                dtr("Annee") = AnFin
                dtr("CodeDevise") = xcodeD
                dtr("CodeBnk") = NumBq
                dtr("MontantDevise") = montant
                dtr("ContreValDH") = contrevalD
                dtr("NomEtab") = xEtablis
                dtr("AdressEtab") = AdressEtab
                dtr("NumAutorise") = codEtablis
                dtr("VilleEtab") = xvilleE
                dtr("Tél") = xTel
                dtr("Fax") = xFax
                dtr("RC") = xRC
                dtr("IF") = xIF
                dtr("ICE") = xICE
                dtr("CNSS") = xCNSS
                dtr("patente") = xPatente
                dtr("Compte") = xCompte
                dtr("Capital") = XCapital
                dts.Tables("ReleveBnk").Rows.Add(dtr)
                cmdb = New OleDb.OleDbCommandBuilder(dta)
                dta.Update(dts, "ReleveBnk")
            End If
            ' Here trouve is reset before the totals instead of after them; the totals are still
            ' cleared before the ordre 3 scan begins.
            trouve = False

            montant = 0
            contrevalD = 0
            For i = 0 To nb1 - 1

                ' Ordre 3 group. The match rule is unchanged, so an operation whose Pièce equals
                ' the bank acronym is counted even when Client names another bank.
                If (dtt1.Rows(i).Item("Client") = cmb(k) Or dtt1.Rows(i).Item("Pièce") = SigCmb(k) _
               Or dtt1.Rows(i).Item("Client") = SigCmb(k)) And dtt1.Rows(i).Item("ordre") = 3 Then

                    trouve = True

                    xcodeD = dtt1.Rows(i).Item("CodeD")
                    montant = montant + dtt1.Rows(i).Item("MontantVendu")
                    contrevalD = contrevalD + dtt1.Rows(i).Item("ContreValDH")
                End If
            Next i

            ' The write is still guarded by the positive-total test; only the indentation of its
            ' body differs from the other groups.
            If trouve = True And montant > 0 Then
            dtr = dts.Tables("ReleveBnk").NewRow
            dtr("Mois") = xmois1
            dtr("Annee") = AnFin
            dtr("CodeDevise") = xcodeD
            dtr("CodeBnk") = NumBq
            dtr("MontantDevise") = montant
            dtr("ContreValDH") = contrevalD
            dtr("NomEtab") = xEtablis
            dtr("AdressEtab") = AdressEtab
            dtr("NumAutorise") = codEtablis
            dtr("VilleEtab") = xvilleE
            dtr("Tél") = xTel
            dtr("Fax") = xFax
            dtr("RC") = xRC
            dtr("IF") = xIF
            dtr("ICE") = xICE
            dtr("CNSS") = xCNSS
            dtr("patente") = xPatente
            dtr("Compte") = xCompte
            dtr("Capital") = XCapital
            dts.Tables("ReleveBnk").Rows.Add(dtr)
            cmdb = New OleDb.OleDbCommandBuilder(dta)
            dta.Update(dts, "ReleveBnk")
            End If

            montant = 0
            contrevalD = 0
            trouve = False
            For i = 0 To nb1 - 1

                ' Ordre 4 group. The Object values are compared with =, so Client and Pièce must
                ' equal the bank's Nom or Sigle exactly as the comparison sees them.
                If (dtt1.Rows(i).Item("Client") = cmb(k) Or dtt1.Rows(i).Item("Pièce") = SigCmb(k) _
               Or dtt1.Rows(i).Item("Client") = SigCmb(k)) And dtt1.Rows(i).Item("ordre") = 4 Then

                    trouve = True
                    xcodeD = dtt1.Rows(i).Item("CodeD")
                    montant = montant + dtt1.Rows(i).Item("MontantVendu")
                    contrevalD = contrevalD + dtt1.Rows(i).Item("ContreValDH")
                End If
            Next i

            If trouve = True And montant > 0 Then
                dtr = dts.Tables("ReleveBnk").NewRow
                dtr("Mois") = xmois1
                dtr("Annee") = AnFin
                dtr("CodeDevise") = xcodeD
                dtr("CodeBnk") = NumBq
                dtr("MontantDevise") = montant
                dtr("ContreValDH") = contrevalD
                dtr("NomEtab") = xEtablis
                dtr("AdressEtab") = AdressEtab
                dtr("NumAutorise") = codEtablis
                dtr("VilleEtab") = xvilleE
                dtr("Tél") = xTel
                dtr("Fax") = xFax
                dtr("RC") = xRC
                dtr("IF") = xIF
                dtr("ICE") = xICE
                dtr("CNSS") = xCNSS
                dtr("patente") = xPatente
                dtr("Compte") = xCompte
                dtr("Capital") = XCapital
                dts.Tables("ReleveBnk").Rows.Add(dtr)
                cmdb = New OleDb.OleDbCommandBuilder(dta)
                dta.Update(dts, "ReleveBnk")
            End If

            montant = 0
            contrevalD = 0
            trouve = False
            For i = 0 To nb1 - 1

                ' Ordre 5 group. One operation can match more than one bank if its Client equals
                ' one bank's name and its Pièce equals another bank's acronym. In that case it is
                ' added to both banks' totals.
                If (dtt1.Rows(i).Item("Client") = cmb(k) Or dtt1.Rows(i).Item("Pièce") = SigCmb(k) _
               Or dtt1.Rows(i).Item("Client") = SigCmb(k)) And dtt1.Rows(i).Item("ordre") = 5 Then

                    trouve = True
                    xcodeD = dtt1.Rows(i).Item("CodeD")
                    montant = montant + dtt1.Rows(i).Item("MontantVendu")
                    contrevalD = contrevalD + dtt1.Rows(i).Item("ContreValDH")
                End If
            Next i

            If trouve = True And montant > 0 Then
                dtr = dts.Tables("ReleveBnk").NewRow
                dtr("Mois") = xmois1
                dtr("Annee") = AnFin
                dtr("CodeDevise") = xcodeD
                dtr("CodeBnk") = NumBq
                dtr("MontantDevise") = montant
                dtr("ContreValDH") = contrevalD
                dtr("NomEtab") = xEtablis
                dtr("AdressEtab") = AdressEtab
                dtr("NumAutorise") = codEtablis
                dtr("VilleEtab") = xvilleE
                dtr("Tél") = xTel
                dtr("Fax") = xFax
                dtr("RC") = xRC
                dtr("IF") = xIF
                dtr("ICE") = xICE
                dtr("CNSS") = xCNSS
                dtr("patente") = xPatente
                dtr("Compte") = xCompte
                dtr("Capital") = XCapital
                dts.Tables("ReleveBnk").Rows.Add(dtr)
                cmdb = New OleDb.OleDbCommandBuilder(dta)
                dta.Update(dts, "ReleveBnk")
            End If

            trouve = False

            montant = 0
            contrevalD = 0
            For i = 0 To nb1 - 1

                ' Ordre 6 group, built and saved exactly like the earlier ones.
                If (dtt1.Rows(i).Item("Client") = cmb(k) Or dtt1.Rows(i).Item("Pièce") = SigCmb(k) _
                  Or dtt1.Rows(i).Item("Client") = SigCmb(k)) And dtt1.Rows(i).Item("ordre") = 6 Then

                    trouve = True
                    xcodeD = dtt1.Rows(i).Item("CodeD")
                    montant = montant + dtt1.Rows(i).Item("MontantVendu")
                    contrevalD = contrevalD + dtt1.Rows(i).Item("ContreValDH")
                End If
            Next i

            If trouve = True And montant > 0 Then
                dtr = dts.Tables("ReleveBnk").NewRow
                dtr("Mois") = xmois1
                dtr("Annee") = AnFin
                dtr("CodeDevise") = xcodeD
                dtr("CodeBnk") = NumBq
                dtr("MontantDevise") = montant
                dtr("ContreValDH") = contrevalD
                dtr("NomEtab") = xEtablis
                dtr("AdressEtab") = AdressEtab
                dtr("NumAutorise") = codEtablis
                dtr("VilleEtab") = xvilleE
                dtr("Tél") = xTel
                dtr("Fax") = xFax
                dtr("RC") = xRC
                dtr("IF") = xIF
                dtr("ICE") = xICE
                dtr("CNSS") = xCNSS
                dtr("patente") = xPatente
                dtr("Compte") = xCompte
                dtr("Capital") = XCapital
                dts.Tables("ReleveBnk").Rows.Add(dtr)
                cmdb = New OleDb.OleDbCommandBuilder(dta)
                dta.Update(dts, "ReleveBnk")
            End If

            montant = 0
            contrevalD = 0
            trouve = False
            For i = 0 To nb1 - 1

                ' Ordre 7 group. Its totals are independent of the earlier groups because montant
                ' and contrevalD were cleared just above.
                If (dtt1.Rows(i).Item("Client") = cmb(k) Or dtt1.Rows(i).Item("Pièce") = SigCmb(k) _
                  Or dtt1.Rows(i).Item("Client") = SigCmb(k)) And dtt1.Rows(i).Item("ordre") = 7 Then

                    trouve = True
                    xcodeD = dtt1.Rows(i).Item("CodeD")
                    montant = montant + dtt1.Rows(i).Item("MontantVendu")
                    contrevalD = contrevalD + dtt1.Rows(i).Item("ContreValDH")
                End If
            Next i

            If trouve = True And montant > 0 Then
                dtr = dts.Tables("ReleveBnk").NewRow
                dtr("Mois") = xmois1
                dtr("Annee") = AnFin
                dtr("CodeDevise") = xcodeD
                dtr("CodeBnk") = NumBq
                dtr("MontantDevise") = montant
                dtr("ContreValDH") = contrevalD
                dtr("NomEtab") = xEtablis
                dtr("AdressEtab") = AdressEtab
                dtr("NumAutorise") = codEtablis
                dtr("VilleEtab") = xvilleE
                dtr("Tél") = xTel
                dtr("Fax") = xFax
                dtr("RC") = xRC
                dtr("IF") = xIF
                dtr("ICE") = xICE
                dtr("CNSS") = xCNSS
                dtr("patente") = xPatente
                dtr("Compte") = xCompte
                dtr("Capital") = XCapital
                dts.Tables("ReleveBnk").Rows.Add(dtr)
                cmdb = New OleDb.OleDbCommandBuilder(dta)
                dta.Update(dts, "ReleveBnk")
            End If

            trouve = False

            montant = 0
            contrevalD = 0
            For i = 0 To nb1 - 1

                ' Ordre 8 group.
                If (dtt1.Rows(i).Item("Client") = cmb(k) Or dtt1.Rows(i).Item("Pièce") = SigCmb(k) _
                  Or dtt1.Rows(i).Item("Client") = SigCmb(k)) And dtt1.Rows(i).Item("ordre") = 8 Then

                    trouve = True
                    xcodeD = dtt1.Rows(i).Item("CodeD")
                    montant = montant + dtt1.Rows(i).Item("MontantVendu")
                    contrevalD = contrevalD + dtt1.Rows(i).Item("ContreValDH")
                End If
            Next i

            If trouve = True And montant > 0 Then
                dtr = dts.Tables("ReleveBnk").NewRow
                dtr("Mois") = xmois1
                dtr("Annee") = AnFin
                dtr("CodeDevise") = xcodeD
                dtr("CodeBnk") = NumBq
                dtr("MontantDevise") = montant
                dtr("ContreValDH") = contrevalD
                dtr("NomEtab") = xEtablis
                dtr("AdressEtab") = AdressEtab
                dtr("NumAutorise") = codEtablis
                dtr("VilleEtab") = xvilleE
                dtr("Tél") = xTel
                dtr("Fax") = xFax
                dtr("RC") = xRC
                dtr("IF") = xIF
                dtr("ICE") = xICE
                dtr("CNSS") = xCNSS
                dtr("patente") = xPatente
                dtr("Compte") = xCompte
                dtr("Capital") = XCapital
                dts.Tables("ReleveBnk").Rows.Add(dtr)
                cmdb = New OleDb.OleDbCommandBuilder(dta)
                dta.Update(dts, "ReleveBnk")
            End If

            montant = 0
            contrevalD = 0
            trouve = False

            For i = 0 To nb1 - 1

                ' Ordre 9 group. Rows are written in bank order first and ordre order second, so a
                ' bank's groups sit next to each other in insertion order.
                If (dtt1.Rows(i).Item("Client") = cmb(k) Or dtt1.Rows(i).Item("Pièce") = SigCmb(k) _
                  Or dtt1.Rows(i).Item("Client") = SigCmb(k)) And dtt1.Rows(i).Item("ordre") = 9 Then

                    trouve = True
                    xcodeD = dtt1.Rows(i).Item("CodeD")
                    montant = montant + dtt1.Rows(i).Item("MontantVendu")
                    contrevalD = contrevalD + dtt1.Rows(i).Item("ContreValDH")
                End If
            Next i

            If trouve = True And montant > 0 Then
                dtr = dts.Tables("ReleveBnk").NewRow
                dtr("Mois") = xmois1
                dtr("Annee") = AnFin
                dtr("CodeDevise") = xcodeD
                dtr("CodeBnk") = NumBq
                dtr("MontantDevise") = montant
                dtr("ContreValDH") = contrevalD
                dtr("NomEtab") = xEtablis
                dtr("AdressEtab") = AdressEtab
                dtr("NumAutorise") = codEtablis
                dtr("VilleEtab") = xvilleE
                dtr("Tél") = xTel
                dtr("Fax") = xFax
                dtr("RC") = xRC
                dtr("IF") = xIF
                dtr("ICE") = xICE
                dtr("CNSS") = xCNSS
                dtr("patente") = xPatente
                dtr("Compte") = xCompte
                dtr("Capital") = XCapital
                dts.Tables("ReleveBnk").Rows.Add(dtr)
                cmdb = New OleDb.OleDbCommandBuilder(dta)
                dta.Update(dts, "ReleveBnk")
            End If

            montant = 0
            contrevalD = 0
            trouve = False
            For i = 0 To nb1 - 1

                ' Ordre 10 group. The same establishment fields and month and year values are
                ' stamped on its row.
                If (dtt1.Rows(i).Item("Client") = cmb(k) Or dtt1.Rows(i).Item("Pièce") = SigCmb(k) _
                 Or dtt1.Rows(i).Item("Client") = SigCmb(k)) And dtt1.Rows(i).Item("ordre") = 10 Then

                    trouve = True
                    xcodeD = dtt1.Rows(i).Item("CodeD")
                    montant = montant + dtt1.Rows(i).Item("MontantVendu")
                    contrevalD = contrevalD + dtt1.Rows(i).Item("ContreValDH")
                End If
            Next i

            If trouve = True And montant > 0 Then
                dtr = dts.Tables("ReleveBnk").NewRow
                dtr("Mois") = xmois1
                dtr("Annee") = AnFin
                dtr("CodeDevise") = xcodeD
                dtr("CodeBnk") = NumBq
                dtr("MontantDevise") = montant
                dtr("ContreValDH") = contrevalD
                dtr("NomEtab") = xEtablis
                dtr("AdressEtab") = AdressEtab
                dtr("NumAutorise") = codEtablis
                dtr("VilleEtab") = xvilleE
                dtr("Tél") = xTel
                dtr("Fax") = xFax
                dtr("RC") = xRC
                dtr("IF") = xIF
                dtr("ICE") = xICE
                dtr("CNSS") = xCNSS
                dtr("patente") = xPatente
                dtr("Compte") = xCompte
                dtr("Capital") = XCapital
                dts.Tables("ReleveBnk").Rows.Add(dtr)
                cmdb = New OleDb.OleDbCommandBuilder(dta)
                dta.Update(dts, "ReleveBnk")
            End If

            montant = 0
            contrevalD = 0
            trouve = False

            For i = 0 To nb1 - 1

                ' Ordre 11 group.
                If (dtt1.Rows(i).Item("Client") = cmb(k) Or dtt1.Rows(i).Item("Pièce") = SigCmb(k) _
             Or dtt1.Rows(i).Item("Client") = SigCmb(k)) And dtt1.Rows(i).Item("ordre") = 11 Then

                    trouve = True

                    xcodeD = dtt1.Rows(i).Item("CodeD")
                    montant = montant + dtt1.Rows(i).Item("MontantVendu")
                    contrevalD = contrevalD + dtt1.Rows(i).Item("ContreValDH")
                End If
            Next i

            If trouve = True And montant > 0 Then
                dtr = dts.Tables("ReleveBnk").NewRow
                dtr("Mois") = xmois1
                dtr("Annee") = AnFin
                dtr("CodeDevise") = xcodeD
                dtr("CodeBnk") = NumBq
                dtr("MontantDevise") = montant
                dtr("ContreValDH") = contrevalD
                dtr("NomEtab") = xEtablis
                dtr("AdressEtab") = AdressEtab
                dtr("NumAutorise") = codEtablis
                dtr("VilleEtab") = xvilleE
                dtr("Tél") = xTel
                dtr("Fax") = xFax
                dtr("RC") = xRC
                dtr("IF") = xIF
                dtr("ICE") = xICE
                dtr("CNSS") = xCNSS
                dtr("patente") = xPatente
                dtr("Compte") = xCompte
                dtr("Capital") = XCapital
                dts.Tables("ReleveBnk").Rows.Add(dtr)
                cmdb = New OleDb.OleDbCommandBuilder(dta)
                dta.Update(dts, "ReleveBnk")
            End If

            montant = 0
            contrevalD = 0
            trouve = False

            For i = 0 To nb1 - 1

                ' Ordre 12 group.
                If (dtt1.Rows(i).Item("Client") = cmb(k) Or dtt1.Rows(i).Item("Pièce") = SigCmb(k) _
              Or dtt1.Rows(i).Item("Client") = SigCmb(k)) And dtt1.Rows(i).Item("ordre") = 12 Then

                    trouve = True

                    xcodeD = dtt1.Rows(i).Item("CodeD")
                    montant = montant + dtt1.Rows(i).Item("MontantVendu")
                    contrevalD = contrevalD + dtt1.Rows(i).Item("ContreValDH")
                End If
            Next i

            If trouve = True And montant > 0 Then
                dtr = dts.Tables("ReleveBnk").NewRow
                dtr("Mois") = xmois1
                dtr("Annee") = AnFin
                dtr("CodeDevise") = xcodeD
                dtr("CodeBnk") = NumBq
                dtr("MontantDevise") = montant
                dtr("ContreValDH") = contrevalD
                dtr("NomEtab") = xEtablis
                dtr("AdressEtab") = AdressEtab
                dtr("NumAutorise") = codEtablis
                dtr("VilleEtab") = xvilleE
                dtr("Tél") = xTel
                dtr("Fax") = xFax
                dtr("RC") = xRC
                dtr("IF") = xIF
                dtr("ICE") = xICE
                dtr("CNSS") = xCNSS
                dtr("patente") = xPatente
                dtr("Compte") = xCompte
                dtr("Capital") = XCapital
                dts.Tables("ReleveBnk").Rows.Add(dtr)
                cmdb = New OleDb.OleDbCommandBuilder(dta)
                dta.Update(dts, "ReleveBnk")
            End If

            montant = 0
            contrevalD = 0
            trouve = False
            For i = 0 To nb1 - 1

                ' Ordre 13 group.
                If (dtt1.Rows(i).Item("Client") = cmb(k) Or dtt1.Rows(i).Item("Pièce") = SigCmb(k) _
                 Or dtt1.Rows(i).Item("Client") = SigCmb(k)) And dtt1.Rows(i).Item("ordre") = 13 Then

                    trouve = True
                    xcodeD = dtt1.Rows(i).Item("CodeD")
                    montant = montant + dtt1.Rows(i).Item("MontantVendu")
                    contrevalD = contrevalD + dtt1.Rows(i).Item("ContreValDH")
                End If
            Next i

            If trouve = True And montant > 0 Then
                dtr = dts.Tables("ReleveBnk").NewRow
                dtr("Mois") = xmois1
                dtr("Annee") = AnFin
                dtr("CodeDevise") = xcodeD
                dtr("CodeBnk") = NumBq
                dtr("MontantDevise") = montant
                dtr("ContreValDH") = contrevalD
                dtr("NomEtab") = xEtablis
                dtr("AdressEtab") = AdressEtab
                dtr("NumAutorise") = codEtablis
                dtr("VilleEtab") = xvilleE
                dtr("Tél") = xTel
                dtr("Fax") = xFax
                dtr("RC") = xRC
                dtr("IF") = xIF
                dtr("ICE") = xICE
                dtr("CNSS") = xCNSS
                dtr("patente") = xPatente
                dtr("Compte") = xCompte
                dtr("Capital") = XCapital
                dts.Tables("ReleveBnk").Rows.Add(dtr)
                cmdb = New OleDb.OleDbCommandBuilder(dta)
                dta.Update(dts, "ReleveBnk")
            End If

            montant = 0
            contrevalD = 0
            trouve = False

            For i = 0 To nb1 - 1

                ' Ordre 14 group.
                If (dtt1.Rows(i).Item("Client") = cmb(k) Or dtt1.Rows(i).Item("Pièce") = SigCmb(k) _
               Or dtt1.Rows(i).Item("Client") = SigCmb(k)) And dtt1.Rows(i).Item("ordre") = 14 Then

                    trouve = True

                    xcodeD = dtt1.Rows(i).Item("CodeD")
                    montant = montant + dtt1.Rows(i).Item("MontantVendu")
                    contrevalD = contrevalD + dtt1.Rows(i).Item("ContreValDH")
                End If
            Next i

            If trouve = True And montant > 0 Then
                dtr = dts.Tables("ReleveBnk").NewRow
                dtr("Mois") = xmois1
                dtr("Annee") = AnFin
                dtr("CodeDevise") = xcodeD
                dtr("CodeBnk") = NumBq
                dtr("MontantDevise") = montant
                dtr("ContreValDH") = contrevalD
                dtr("NomEtab") = xEtablis
                dtr("AdressEtab") = AdressEtab
                dtr("NumAutorise") = codEtablis
                dtr("VilleEtab") = xvilleE
                dtr("Tél") = xTel
                dtr("Fax") = xFax
                dtr("RC") = xRC
                dtr("IF") = xIF
                dtr("ICE") = xICE
                dtr("CNSS") = xCNSS
                dtr("patente") = xPatente
                dtr("Compte") = xCompte
                dtr("Capital") = XCapital
                dts.Tables("ReleveBnk").Rows.Add(dtr)
                cmdb = New OleDb.OleDbCommandBuilder(dta)
                dta.Update(dts, "ReleveBnk")
            End If

            montant = 0
            contrevalD = 0
            trouve = False
            For i = 0 To nb1 - 1

                ' Ordre 15 is the last group scanned. Operations whose ordre lies outside 0 to 15
                ' match none of the sixteen tests and never appear in ReleveBnk.
                If (dtt1.Rows(i).Item("Client") = cmb(k) Or dtt1.Rows(i).Item("Pièce") = SigCmb(k) _
                Or dtt1.Rows(i).Item("Client") = SigCmb(k)) And dtt1.Rows(i).Item("ordre") = 15 Then

                    trouve = True
                    xcodeD = dtt1.Rows(i).Item("CodeD")
                    montant = montant + dtt1.Rows(i).Item("MontantVendu")
                    contrevalD = contrevalD + dtt1.Rows(i).Item("ContreValDH")
                End If
            Next i

            If trouve = True And montant > 0 Then
                dtr = dts.Tables("ReleveBnk").NewRow
                dtr("Mois") = xmois1
                dtr("Annee") = AnFin
                dtr("CodeDevise") = xcodeD
                dtr("CodeBnk") = NumBq
                dtr("MontantDevise") = montant
                dtr("ContreValDH") = contrevalD
                dtr("NomEtab") = xEtablis
                dtr("AdressEtab") = AdressEtab
                dtr("NumAutorise") = codEtablis
                dtr("VilleEtab") = xvilleE
                dtr("Tél") = xTel
                dtr("Fax") = xFax
                dtr("RC") = xRC
                dtr("IF") = xIF
                dtr("ICE") = xICE
                dtr("CNSS") = xCNSS
                dtr("patente") = xPatente
                dtr("Compte") = xCompte
                dtr("Capital") = XCapital
                dts.Tables("ReleveBnk").Rows.Add(dtr)
                cmdb = New OleDb.OleDbCommandBuilder(dta)
                dta.Update(dts, "ReleveBnk")
            End If

            ' The flag and totals are cleared once more before moving to the next bank, although
            ' the next iteration also clears them at its start.
            trouve = False
            montant = 0
            contrevalD = 0

        Next k

        ' ReleveBnk is read back from the database, so the zero check below sees exactly what was
        ' saved.
        sql = "select * from ReleveBnk"
        ' Clear empties the rows of every table in dts, not only ReleveBnk, so the refill below
        ' starts from an empty table instead of appending to the rows already held.
        dts.Clear()
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "ReleveBnk")
        dtt = dts.Tables("ReleveBnk")
        nb = dtt.Rows.Count

        For i = 0 To nb - 1
            ' Any stored row whose MontantDevise equals 0 is marked for deletion, and rows with a
            ' nonzero amount are kept. As with the first clearing pass, marking does not shift the
            ' indices.
            If dtt.Rows(i).Item("MontantDevise") = 0 Then
                dtt.Rows(i).Delete()
            End If
        Next

        ' A new builder is made for the new adapter. Update then sends the DELETE statements for
        ' the rows marked above and leaves the other rows unchanged.
        cmdb = New OleDb.OleDbCommandBuilder(dta)
        dta.Update(dts, "ReleveBnk")

    End Sub

End Class
