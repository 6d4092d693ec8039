' Records a correction of a currency sale identified by numbon. The click handler checks the
' edited amount, rebuilds the per-currency working balances, reverses the old sale lines and books
' the new one. Data moves through shared variables (cnx, the dts/dta/cmd families, numbon, xordre
' and the x-prefixed fields), not parameters. The same datasets and adapters are reused step after
' step, so each block clears and refills before it reads. Tmpdevise and Tmpvente serve as scratch
' tables, Devise and Vente receive the corrected values, and venteErr gets copies of the replaced
' Vente lines; the print form is then picked from defImp and defDord.
Imports System.Data.OleDb
Partial Public Class FModifV
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole correction in one pass. Each failed check before the Tmpdevise rebuild shows
    ''' a message and exits with no table written. The negative-cash check comes after Tmpdevise has
    ''' been rewritten and skips only the booking steps, and the closing lines that return to FMenu
    ''' run on both paths.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Val reads digits up to the first character it cannot parse and always uses a period as
        ' the decimal separator, so "12,5" gives 12 and an empty box gives 0.
        xmontantVent = Val(MontantVenduTextBox.Text)
        xcoursV = Val(CoursAppliquéTextBox.Text)
        xcontrvalDH = Val(ContreValDHTextBox.Text)
        Dim ii As Integer
        Dim verifIdent As Boolean
        Dim Heure As Object
        ' RMRE, RER and RENR each require TPays to be filled; RMR has no such check and its branch
        ' below clears xpays.
        If RMRE.Checked = True And TPays.Text = "" Then
            MsgBox("Remplir pays !!")
            Exit Sub
        End If
        If RER.Checked = True And TPays.Text = "" Then
            MsgBox("Remplir pays !!")
            Exit Sub
        End If
        If RENR.Checked = True And TPays.Text = "" Then
            MsgBox("Remplir pays !!")
            Exit Sub

        End If

        ' Tests the shared xmontantAch, which this handler does not assign; the multiple-of checks
        ' below read the same value.
        If xmontantAch = 0 Then
            MsgBox("Remplir le Montant  !! ")
            Exit Sub
        End If
        ' Identity must be corrected when xcontrvalDH is 100000 or more, or totD is above 100000,
        ' while xnbre is 0 and xCIN has under 3 characters. Example: xcontrvalDH 120000, xnbre 0
        ' and xCIN "AB" are refused; with xCIN "AB123" they pass.
        If ((xcontrvalDH >= 100000 Or totD > 100000) And xnbre = 0 And Len(xCIN) < 3) Then
            MsgBox("Corriger Pièce d'identité  !! ")
            Exit Sub
        End If

        ' Denomination rules keyed by xordre: order 7 needs a multiple of 10, so 125 is refused
        ' (125 Mod 10 = 5) and 130 passes.
        If xordre = 7 Then
            If xmontantAch Mod 10 <> 0 Then
                rep = MsgBox("Corriger la somme !!", MsgBoxStyle.Exclamation, "Confirmation")
                Exit Sub
            End If
        End If

        Dim e1 As Integer = 0
        ' Orders 6 and 8 need multiples of 50: 120 Mod 50 = 20 is refused, 150 passes.
        e1 = xmontantAch Mod 50
        If e1 <> 0 And (xordre = 6 Or xordre = 8) Then
            rep = MsgBox("Corriger la somme !!", MsgBoxStyle.Exclamation, "Confirmation")
            Exit Sub
        End If

        ' Order 14 checks xsomme, not xmontantAch, against multiples of 1000: 2500 Mod 1000 = 500
        ' is refused.
        e1 = xsomme Mod 1000
        If e1 <> 0 And xordre = 14 Then
            rep = MsgBox("Corriger la somme !!", MsgBoxStyle.Exclamation, "Confirmation")
            Exit Sub
        End If


        ' Orders 0, 2, 3, 4 and 11 need multiples of 5; an order named in no rule passes
        ' unchecked.
        e1 = xmontantAch Mod 5
        If e1 <> 0 And (xordre = 0 Or xordre = 2 Or xordre = 3 Or xordre = 4 Or xordre = 11) Then
            rep = MsgBox("Corriger la somme !!", MsgBoxStyle.Exclamation, "Confirmation")
            Exit Sub
        End If

        ' Added once the amount has passed the denomination checks, so a refused attempt is not
        ' counted again on the retry.
        totD = totD + xcontrvalDH

        ' The sub-option Ifs are independent, so if several are checked the last one tested wins.
        ' xcodeOP stays "MR" when none is checked.
        If RMR.Checked = True Then
            xcodeOP = "MR"
            xpays = ""
            xdotation = "Dotation Touristique"
            If REmigre.Checked = True Then
                xcodeOP = "305"
                xdotation = "Emigration"
            End If
            If RMission.Checked = True Then
                xcodeOP = "320"
                xdotation = "Mission et Stage"


            End If
            If RDotT.Checked = True Then
                xcodeOP = "301"
                xdotation = "Dotation Touristique"
            End If
            If RDepartS.Checked = True Then
                xcodeOP = "310"
                xdotation = "Départ Scolarité"
            End If
            xcode = "MR"
            xID = "CNI"
        End If

        ' For MRE, CRachat alone decides between the Rachat and Dotation Touristique codes, so the
        ' initial "140" is always replaced.
        If RMRE.Checked = True Then
            xcode = "MRE"
            xcodeOP = "140"
            xID = "CNI"
            If CRachat.Checked = True Then
                xdotation = "Rachat"
                xcodeOP = "450"
            Else
                xdotation = "Dotation Touristique"
                xcodeOP = "302"
            End If
        End If
        ' For ER, "145" stays only when neither RDotT nor RMission is checked, and xdotation then
        ' keeps whatever value it already held.
        If RER.Checked = True Then
            xcode = "ER"
            xcodeOP = "145"
            xID = "CIM"
            If RDotT.Checked = True Then
                xdotation = "Dotation Touristique"
                xcodeOP = "303"
            End If
            If RMission.Checked = True Then
                xdotation = "Mission et Stage"
                xcodeOP = "320"
            End If

        End If
        ' These blocks run in sequence, so when more than one client kind is checked, the last one
        ' here sets xcode, xcodeOP, xID and xdotation.
        If RENR.Checked = True Then
            xcode = "ENR"
            xcodeOP = "450"
            xID = "PASS"
            xdotation = "Rachat"


        End If
        ' Button2 is only ever shown here; this handler never hides it again.
        If RB2.Checked = True Then
            Button2.Visible = True
            Button2.Enabled = True
        End If

        Dim Existe As Integer = 0
        ' Rebuilds Tmpdevise as a copy of Devise, so balances are recomputed there and Devise
        ' stays untouched until the booking succeeds.
        sql = "select * from Tmpdevise"
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "Tmpdevise")
        dtt = dts.Tables("Tmpdevise")
        n1 = dtt.Rows.Count
        sql = "select * from Devise"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")
        n2 = dtt1.Rows.Count
        ' Delete only marks rows, so indexing by j stays valid; the Update below sends the DELETE
        ' statements the command builder generates.
        For j = 0 To n1 - 1
            dtt.Rows(j).Delete()
        Next
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "Tmpdevise")
        For j = 0 To dtt1.Rows.Count - 1
            dtr = dts.Tables("Tmpdevise").NewRow
            ' Columns 1 to 21 are copied by position, so both tables need the same column order;
            ' column 0 is not copied.
            For jj = 1 To 21
                dtr(jj) = dtt1.Rows(j)(jj)
            Next
            dts.Tables("Tmpdevise").Rows.Add(dtr)
        Next
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "Tmpdevise")
        ' Reverses the old sale: each Vente line of bordereau numbon returns its MontantVendu to
        ' its currency's Caisse and removes it from VenteJ. Example: Caisse 500, VenteJ 300 and an
        ' old line of 100 give 600 and 200.
        sql = "select * from vente where NumBorderau=?"
        dts2.Clear()
        cmd2 = New OleDbCommand(sql)
        cmd2.Parameters.AddWithValue("?", numbon)
        dta2 = New OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx
        dta2.Fill(dts2, "vente")
        dtt2 = dts2.Tables("vente")
        n2 = dtt2.Rows.Count
        For j = 0 To n2 - 1
            Existe = dtt2.Rows(j)("Ordre")
            xmt1 = dtt2.Rows(j)("MontantVendu")

            ' Rows(0) needs a Tmpdevise row with that Ordre; without one the indexing throws and
            ' the handler stops with Tmpdevise partly rebuilt.
            sql = "select * from Tmpdevise where Ordre=" & Existe & ""
            cmd = New OleDbCommand(sql)
            dta = New OleDbDataAdapter(cmd)
            cmd.Connection = cnx
            dts.Clear()
            dta.Fill(dts, "Tmpdevise")
            dtt = dts.Tables("Tmpdevise")
            dtt.Rows(0)("Caisse") = dtt.Rows(0)("Caisse") + xmt1
            dtt.Rows(0)("VenteJ") = dtt.Rows(0)("VenteJ") - xmt1
            cmdb = New OleDbCommandBuilder(dta)
            dta.Update(dts, "Tmpdevise")


        Next


        ' Reloads the reversed balances and applies the new amount only to the row whose Ordre
        ' equals xordre.
        sql = "select * from Tmpdevise"
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "Tmpdevise")
        dtt = dts.Tables("Tmpdevise")
        n1 = dtt.Rows.Count
        verifIdent = True
        For ii = 0 To dtt.Rows.Count - 1
            If dtt.Rows(ii)("Ordre") = xordre Then
                xcodeD = dtt.Rows(ii)("Code")
                ' Continuing the example, Caisse 600 with a new amount of 150 leaves 450 and lifts
                ' VenteJ from 200 to 350; an amount of 700 would reach -100 and is refused.
                If dtt.Rows(ii)("Caisse") - Val(MontantVenduTextBox.Text) < 0 Then
                    MsgBox("Impossible Caisse Négative !!!")
                    verifIdent = False
                    ' The jump skips the booking, but the reversal already saved in Tmpdevise
                    ' remains; Devise is not updated on this path.
                    GoTo fl
                End If
                dtt.Rows(ii)("Caisse") = dtt.Rows(ii)("Caisse") - Val(MontantVenduTextBox.Text)
                dtt.Rows(ii)("VenteJ") = dtt.Rows(ii)("VenteJ") + Val(MontantVenduTextBox.Text)
                cmdb = New OleDbCommandBuilder(dta)
                dta.Update(dts, "Tmpdevise")

            End If
        Next
' The booking runs when the cash check passed, and also when no row matched xordre, in which case
' xcodeD keeps its earlier value.
fl:
        If verifIdent Then
            ' Builds one Tmpvente row from the first Vente line of the bordereau plus the new
            ' amounts and the establishment fields in shared variables; Rows(0) needs at least one
            ' existing line.
            sql = "select * from vente where NumBorderau=?"
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            cmd1.Parameters.AddWithValue("?", numbon)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "vente")
            dtt1 = dts1.Tables("vente")
            n2 = dtt1.Rows.Count

            sql = "select * from Tmpvente"
            dts2.Clear()
            cmd2 = New OleDbCommand(sql)
            dta2 = New OleDbDataAdapter(cmd2)
            cmd2.Connection = cnx
            dta2.Fill(dts2, "Tmpvente")
            dtt2 = dts2.Tables("Tmpvente")

            dtr = dts2.Tables("Tmpvente").NewRow
            dtr("Ordre") = xordre
            dtr("CodeD") = xcodeD
            dtr("MontantVendu") = xmontantVent
            ' MontantAcheté gets the same sold amount as MontantVendu.
            dtr("MontantAcheté") = xmontantVent
            dtr("ContreValDH") = xcontrvalDH
            dtr("CoursAppliqué") = xcoursV
            dtr("CoursA") = dtt1.Rows(0)("CoursA")
            dtr("Mineur") = dtt1.Rows(0)("Mineur")
            dtr("Numborderau") = numbon
            dtr("Opération") = numbon
            dtr("NatureDevise") = NatureDeviseTextBox.Text
            dtr("Pièce") = dtt1.Rows(0)("Pièce")
            dtr("CNI") = dtt1.Rows(0)("CNI")
            dtr("NatDotation") = dtt1.Rows(0)("NatDotation")
            dtr("Cédants") = dtt1.Rows(0)("Cédants")
            dtr("Err") = False
            dtr("Utilisateur") = dtt1.Rows(0)("Utilisateur")
            dtr("NatureDotation") = dtt1.Rows(0)("NatureDotation")
            dtr("Autorite") = dtt1.Rows(0)("Autorite")
            dtr("Lieu") = dtt1.Rows(0)("Lieu")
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
            dtr("Client") = dtt1.Rows(0)("Client")
            dtr("Pièce") = dtt1.Rows(0)("Pièce")
            dtr("NID") = dtt1.Rows(0)("NID")
            dtr("RAN") = dtt1.Rows(0)("RAN")
            dtr("RAD") = dtt1.Rows(0)("RAD")
            dtr("NR") = dtt1.Rows(0)("NR")
            dtr("Rachat") = dtt1.Rows(0)("Rachat")
            dtr("Adresse") = dtt1.Rows(0)("Adresse")
            dtr("DateO") = dtt1.Rows(0)("DateO")
            dtr("Heure") = dtt1.Rows(0)("Heure")
            dtr("Pays") = dtt1.Rows(0)("Pays")
            dtr("Codepays") = dtt1.Rows(0)("Codepays")
            dtr("NumBT") = dtt1.Rows(0)("NumBT")
            dtr("CND") = dtt1.Rows(0)("CND")
            dtr("Pièce") = dtt1.Rows(0)("Pièce")
            dtr("CodeDot") = dtt1.Rows(0)("CodeDot")
            dts2.Tables("Tmpvente").Rows.Add(dtr)
            cmdb2 = New OleDbCommandBuilder(dta2)
            dta2.Update(dts2, "Tmpvente")

            ' Copies the current Vente lines to venteErr before they are deleted, columns 1 to 38
            ' by position; NumBT is read from the first line.
            sql = "select * from Vente where NumBorderau=?"
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            cmd1.Parameters.AddWithValue("?", numbon)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Vente")
            dtt1 = dts1.Tables("Vente")
            nb = dtt1.Rows.Count
            NumBT = dtt1.Rows(0)("NumBT")
            sql = "select * from venteErr"
            dts2.Clear()
            cmd2 = New OleDbCommand(sql)
            dta2 = New OleDbDataAdapter(cmd2)
            cmd2.Connection = cnx
            dta2.Fill(dts2, "venteErr")
            dtt2 = dts2.Tables("venteErr")
            For j = 0 To dtt1.Rows.Count - 1
                dtr = dts2.Tables("venteErr").NewRow
                For jj = 1 To 38
                    dtr(jj) = dtt1.Rows(j)(jj)
                Next
                dts2.Tables("venteErr").Rows.Add(dtr)
            Next
            cmdb2 = New OleDbCommandBuilder(dta2)
            dta2.Update(dts2, "venteErr")


            ' Reloads Tmpvente so the row just inserted is included; each of its rows produces one
            ' new Vente line below.
            sql = "select * from Tmpvente"
            dts2.Clear()
            cmd2 = New OleDbCommand(sql)

            dta2 = New OleDbDataAdapter(cmd2)
            cmd2.Connection = cnx
            dta2.Fill(dts2, "Tmpvente")
            dtt2 = dts2.Tables("Tmpvente")

            sql = "select * from Vente where NumBorderau=?"
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            cmd1.Parameters.AddWithValue("?", numbon)

            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Vente")
            dtt1 = dts1.Tables("Vente")
            nb = dtt1.Rows.Count
            ' Heure and xutilis are read before the old lines are marked deleted.
            Heure = dtt1.Rows(0)("Heure")
            xutilis = dtt1.Rows(0)("Utilisateur")
            For j = 0 To nb - 1
                dtt1.Rows(j).Delete()
            Next
            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Vente")

            ' Each new Vente line takes its amounts from the form and its other fields from the
            ' first Tmpvente row, whatever j is. Fields set twice keep the second value: CodeD
            ' ends as Tmpvente's CodeD, not xcode, and Err ends True.
            For j = 0 To dtt2.Rows.Count - 1
                dtr = dts1.Tables("Vente").NewRow
                dtr("Ordre") = xordre
                dtr("CodeD") = xcode
                dtr("MontantVendu") = Val(MontantVenduTextBox.Text)
                dtr("ContreValDH") = Val(ContreValDHTextBox.Text)
                dtr("CoursAppliqué") = Val(CoursAppliquéTextBox.Text)
                dtr("Numborderau") = numbon
                dtr("Opération") = numbon
                dtr("NatureDevise") = NatureDeviseTextBox.Text
                dtr("NatDotation") = dtt2.Rows(0)("NatDotation")
                dtr("Cédants") = dtt2.Rows(0)("Cédants")
                dtr("Err") = False
                dtr("Utilisateur") = dtt2.Rows(0)("Utilisateur")
                dtr("NatureDotation") = dtt2.Rows(0)("NatureDotation")
                dtr("Autorite") = dtt2.Rows(0)("Autorite")
                dtr("Lieu") = dtt2.Rows(0)("Lieu")
                dtr("Client") = dtt2.Rows(0)("Client")
                dtr("Pièce") = dtt2.Rows(0)("Pièce")
                dtr("NID") = dtt2.Rows(0)("NID")
                dtr("Rachat") = dtt2.Rows(0)("Rachat")
                dtr("CoursA") = dtt2.Rows(0)("CoursA")
                dtr("Mineur") = dtt2.Rows(0)("Mineur")
                dtr("CNI") = dtt2.Rows(0)("CNI")
                dtr("CND") = dtt2.Rows(0)("CND")
                dtr("RAN") = dtt2.Rows(0)("RAN")
                dtr("RAD") = dtt2.Rows(0)("RAD")
                dtr("Adresse") = dtt2.Rows(0)("Adresse")
                dtr("CodePays") = dtt2.Rows(0)("CodePays")
                dtr("Adresse") = dtt2.Rows(0)("Adresse")
                dtr("DateO") = dtt2.Rows(0)("DateO")
                dtr("Heure") = dtt2.Rows(0)("Heure")
                dtr("Pays") = dtt2.Rows(0)("Pays")
                dtr("Codepays") = dtt2.Rows(0)("Codepays")
                dtr("NumBT") = dtt2.Rows(0)("NumBT")
                dtr("CodeD") = dtt2.Rows(0)("CodeD")
                dtr("CodeDot") = dtt2.Rows(0)("CodeDot")
                dtr("Err") = True
                dts1.Tables("Vente").Rows.Add(dtr)

            Next
            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Vente")
            ' Copies the recomputed balances back to Devise by position. Both queries sort by
            ' Ordre, so row j must be the same currency in each, and Devise needs at least n1
            ' rows.
            sql = "select * from Tmpdevise  Order by Ordre"
            cmd = New OleDbCommand(sql)
            dta = New OleDbDataAdapter(cmd)
            cmd.Connection = cnx
            dts.Clear()
            dta.Fill(dts, "Tmpdevise")
            dtt = dts.Tables("Tmpdevise")
            n1 = dtt.Rows.Count

            sql = "select * from Devise Order by Ordre"
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Devise")
            dtt1 = dts1.Tables("Devise")
            For j = 0 To n1 - 1
                dtt1.Rows(j)("Caisse") = dtt.Rows(j)("Caisse")
                dtt1.Rows(j)("VenteJ") = dtt.Rows(j)("VenteJ")
            Next
            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Devise")
            ' defImp picks the output and defDord picks which print form opens; ImpDrct is set
            ' before that form or ImpVente runs. With defImp 1, ImpVente runs twice when NbreB is
            ' 2.
            ImpDrct = True
            If defImp = 24 Then
                FPA24P.Show()
            Else
                ' The selector is the constant 1, so the Case 1 branch is the one taken.
                Select Case 1
                    Case 1
                        If defImp = 5 Then FPA24.Show()

                        If defImp = 0 Then
                            ImpDrct = True
                            If defDord = 1 Then FPA.Show()
                            If defDord = 2 Then FPAP.Show()
                            If defDord = 3 Then FPA1B.Show()
                            If defDord = 4 Then FPAP1B.Show()
                        End If

                        ' defImp 2 calls ImpVente without changing ImpDrct, which stays True from
                        ' the line above.
                        If defImp = 2 Then FVente.ImpVente()

                        If defImp = 1 Then
                            ImpDrct = False
                            FVente.ImpVente()
                            If NbreB = 2 Then FVente.ImpVente()

                        End If

                        ' defImp 3 and 4 follow the same route: ImpDrct False and a form chosen by
                        ' defDord.
                        If defImp = 3 Then
                            ImpDrct = False
                            If defDord = 1 Then FPA.Show()
                            If defDord = 2 Then FPAP.Show()
                            If defDord = 3 Then FPA1B.Show()
                            If defDord = 4 Then FPAP1B.Show()
                        End If

                        If defImp = 4 Then
                            ImpDrct = False
                            If defDord = 1 Then FPA.Show()
                            If defDord = 2 Then FPAP.Show()
                            If defDord = 3 Then FPA1B.Show()
                            If defDord = 4 Then FPAP1B.Show()
                        End If

                    Case Else
                        ImpDrct = False
                        FPA.Show()

                End Select
            End If
            Me.Hide()
        End If
        ' These steps run whether or not the correction was booked: both forms are hidden, FMenu
        ' is shown and passG is set True.
        Me.Hide()
        FModif.Hide()
        FMenu.Show()
        passG = True

    End Sub

End Class
