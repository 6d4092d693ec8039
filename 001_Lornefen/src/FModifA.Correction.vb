' Rewrites the Achat rows whose NumBorderau equals numbon, replacing them with one corrected line.
' It first validates the entered amount and identity data, then replays cash balances on
' Tmpdevise, a scratch copy of Devise, and refuses the correction if any Caisse would go negative.
' Only then are the old rows archived in AchatErr, deleted and replaced from TmpAchat, and the
' balances copied back to Devise. Every step goes through the shared connection cnx and the shared
' adapters, datasets and tables (dta/dts/dtt and their numbered siblings), which are refilled at
' each step. The order matters: rebuild, reverse, add and check, archive, replace, write back, and
' finally choose a print form from defImp and defDord.
Partial Public Class FModifA
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim kt As Integer = 0
        Dim passC As Boolean
        Dim heure1 As Object

        ' A country is required for the RMRE, RER and RENR options; the RMR branch below clears
        ' xpays instead.
        If RMRE.Checked And TPays.Text = "" Then
            MsgBox("Remplir pays !!", MsgBoxStyle.OkOnly)
            Exit Sub

        End If
        If RER.Checked And TPays.Text = "" Then
            MsgBox("Remplir pays !!", MsgBoxStyle.OkOnly)
            Exit Sub

        End If
        If RENR.Checked And TPays.Text = "" Then
            MsgBox("Remplir pays !!", MsgBoxStyle.OkOnly)
            Exit Sub

        End If
        ' xmontantAch, xcontrvalDH, totD, xnbre and xCIN come from shared state, not from the text
        ' boxes, so they must be set before this click; the amount saved later is read from
        ' MontantAchetéTextBox.
        If xmontantAch = 0 Then
            MsgBox("Remplir le Montant  !! ", MsgBoxStyle.OkOnly)
            Exit Sub

        End If

        ' An identity document of at least three characters is required when this value reaches
        ' 100000 or the running total totD exceeds 100000, unless xnbre is nonzero; e.g.
        ' xcontrvalDH 120000 with xCIN "AB" and xnbre 0 is rejected.
        If (xcontrvalDH >= 100000 Or totD > 100000) And xnbre = 0 And Len(xCIN) < 3 Then
            MsgBox("Corriger Pièce d'identité  !! ", MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        ' The required granularity depends on the currency order: 7 needs multiples of 10, 6 and 8
        ' multiples of 50, and 0, 2, 3, 4 and 11 multiples of 5; e.g. 125 passes for order 2 but
        ' fails for order 6, since 125 Mod 50 = 25.
        If xordre = 7 Then
            If xmontantAch Mod 10 <> 0 Then
                rep = MsgBox("Corriger la somme !!", MsgBoxStyle.Exclamation, "Confirmation")
                Exit Sub
            End If
        End If

        Dim qv As Integer = 0
        qv = (xmontantAch Mod 50)
        If qv <> 0 And (xordre = 6 Or xordre = 8) Then
            rep = MsgBox("Corriger la somme !!", MsgBoxStyle.Exclamation, "Confirmation")
            Exit Sub
        End If
        ' Order 14 is checked on xsomme rather than xmontantAch, against multiples of 1000.
        qv = (xsomme Mod 1000)
        If qv <> 0 And xordre = 14 Then
            rep = MsgBox("Corriger la somme !!", MsgBoxStyle.Exclamation, "Confirmation")
            Exit Sub
        End If

        qv = (xmontantAch Mod 5)
        If qv <> 0 And (xordre = 0 Or xordre = 2 Or xordre = 3 Or xordre = 4 Or xordre = 11) Then
            rep = MsgBox("Corriger la somme !!", MsgBoxStyle.Exclamation, "Confirmation")
            Exit Sub
        End If
        ' totD grows only after all the checks above have passed, but it stays increased even if
        ' the balance check further down refuses the correction.
        totD += xcontrvalDH

        ' Within RMR the checked sub-option overrides xcodeOP and xNatureMR; if none is checked,
        ' xcodeOP stays "MR" and xNatureMR stays "Autres".
        xNatureMR = "Autres"
        If RMR.Checked Then
            xcodeOP = "MR"

            xpays = ""
            If RRègle.Checked Then
                xcodeOP = "160"
                xNatureMR = "Réglement d'exportation"
            End If
            If RGain.Checked Then
                xcodeOP = "190"
                xNatureMR = "Gains"
            End If
            If RRCession.Checked Then
                xcodeOP = "210"
                xNatureMR = "Rétrocession"
            End If
            If RAutre.Checked Then
                xcodeOP = "195"
                xNatureMR = "Autres"
            End If
            xcode = "MR"
            xID = "CNI"
        End If
        If RMRE.Checked Then
            xcode = "MRE"
            xcodeOP = "140"
            xID = "CNI"
        End If
        If RER.Checked Then
            xcode = "ER"

            xcodeOP = "145"
            xID = "CIM"
        End If

        If RENR.Checked Then
            xcode = "ENR"
            xcodeOP = "100"
            xID = "PASS"
        End If


        ' Tmpdevise is emptied and saved, then refilled with a copy of every Devise row, so the
        ' balance checks below work on scratch data and Devise is untouched if they fail.
        sql = ("select * from Tmpdevise")
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "Tmpdevise")
        dtt = dts.Tables("Tmpdevise")
        n1 = dtt.Rows.Count

        sql = ("select * from Devise")
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")
        n2 = dtt1.Rows.Count
        For k = 0 To n1 - 1

            dtt.Rows(k).Delete()

        Next
        cmdb = New OleDb.OleDbCommandBuilder(dta)
        dta.Update(dts, "Tmpdevise")

        For q = 0 To dtt1.Rows.Count - 1

            dtr = dts.Tables("Tmpdevise").NewRow
            ' Columns are copied by position 1 to 21, so both tables must share that column order;
            ' column 0 is not copied and keeps whatever the new Tmpdevise row holds by default.
            For c = 1 To 21
                dtr(c) = dtt1.Rows(q).Item(c)
            Next

            dts.Tables("Tmpdevise").Rows.Add(dtr)

        Next
        cmdb = New OleDb.OleDbCommandBuilder(dta)
        dta.Update(dts, "Tmpdevise")

        ' Undoes the slip's current effect on the copy: for each existing Achat row of numbon, its
        ' MontantAcheté is subtracted from Caisse and AchatJ of the Tmpdevise row with the same
        ' Ordre.
        sql = ("select * from Achat where NumBorderau=?")

        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        cmd1.Parameters.AddWithValue("?", Val(numbon))
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        n2 = dtt1.Rows.Count
        For k2 = 0 To n2 - 1
            kt = dtt1.Rows(k2).Item("Ordre")
            xmt1 = dtt1.Rows(k2).Item("MontantAcheté")
            sql = ("select * from Tmpdevise where Ordre=" & kt & "")
            cmd = New OleDb.OleDbCommand(sql)
            dta = New OleDb.OleDbDataAdapter(cmd)
            cmd.Connection = cnx
            dts.Clear()
            dta.Fill(dts, "Tmpdevise")
            dtt = dts.Tables("Tmpdevise")

            ' Rows(0) needs a Tmpdevise row for every Ordre used in the slip; each change is saved
            ' at once, so two slip lines with the same Ordre are subtracted one after the other.
            dtt.Rows(0).Item("Caisse") = dtt.Rows(0).Item("Caisse") - xmt1
            dtt.Rows(0).Item("AchatJ") = dtt.Rows(0).Item("AchatJ") - xmt1
            cmdb = New OleDb.OleDbCommandBuilder(dta)
            dta.Update(dts, "Tmpdevise")

        Next

        ' Reloaded in full because dta still holds the single-Ordre query from the last loop pass.
        sql = ("select * from Tmpdevise")
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "Tmpdevise")
        dtt = dts.Tables("Tmpdevise")
        n1 = dtt.Rows.Count


        passC = True
        ' The new amount is added to the Tmpdevise row of xordre and refused if that cash would
        ' drop below zero; e.g. Caisse 300 after the reversal plus a new amount of 150 gives 450.
        For k = 0 To dtt.Rows.Count - 1

            If dtt.Rows(k).Item("Ordre") = xordre Then
                If dtt.Rows(k).Item("Caisse") + Val(MontantAchetéTextBox.Text) < 0 Then
                    MsgBox("Impossible Caisse Négative !!!")
                    passC = False


                    Exit For
                Else
                    dtt.Rows(k).Item("Caisse") = dtt.Rows(k).Item("Caisse") + Val(MontantAchetéTextBox.Text)
                    dtt.Rows(k).Item("AchatJ") = dtt.Rows(k).Item("AchatJ") + Val(MontantAchetéTextBox.Text)
                    cmdb = New OleDb.OleDbCommandBuilder(dta)
                    dta.Update(dts, "Tmpdevise")

                End If


            End If
        Next

        ' This second pass refuses the correction if any currency is negative after the reversal;
        ' e.g. Caisse 100 that included 200 from this slip becomes -100 and blocks the correction
        ' even when the new line uses another currency.
        For k = 0 To dtt.Rows.Count - 1

            If dtt.Rows(k).Item("Caisse") < 0 Then
                MsgBox("Impossible Caisse Négative !!!")
                passC = False


                Exit For


            End If
        Next





        ' When passC is False, Achat and Devise are left alone, but Tmpdevise keeps its partial
        ' edits until the next rebuild.
        If passC Then



            sql = ("select * from TmpAchat")

            dts2.Clear()
            cmd2 = New OleDb.OleDbCommand(sql)
            dta2 = New OleDb.OleDbDataAdapter(cmd2)
            cmd2.Connection = cnx
            dta2.Fill(dts2, "TmpAchat")
            dtt2 = dts2.Tables("TmpAchat")

            sql = ("select * from Achat where NumBorderau=?")
            dts1.Clear()
            cmd1 = New OleDb.OleDbCommand(sql)
            cmd1.Parameters.AddWithValue("?", Val(numbon))
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Achat")
            dtt1 = dts1.Tables("Achat")
            n1 = dtt1.Rows.Count

            ' The replacement row takes Ordre, CodeD, the amount, ContreValDH, CoursAppliqué and
            ' NatureDevise from the form, and every other field from the slip's first Achat row,
            ' so at least one such row must still exist.
            dtr = dts2.Tables("TmpAchat").NewRow
            dtr("Ordre") = xordre
            dtr("CodeD") = xcodeD
            dtr("MontantAcheté") = Val(MontantAchetéTextBox.Text)

            dtr("ContreValDH") = Val(ContreValDHTextBox.Text)
            dtr("CoursAppliqué") = Val(CoursAppliquéTextBox.Text)
            dtr("NatureDevise") = NatureDeviseTextBox.Text
            dtr("Cédants") = dtt1.Rows(0).Item("Cédants")
            dtr("DateO") = dtt1.Rows(0).Item("DateO")
            dtr("Heure") = dtt1.Rows(0).Item("Heure")
            dtr("Pays") = dtt1.Rows(0).Item("Pays")
            dtr("Utilisateur") = dtt1.Rows(0).Item("Utilisateur")
            dtr("NatureMR") = dtt1.Rows(0).Item("NatureMR")
            dtr("CodePays") = dtt1.Rows(0).Item("CodePays")
            dtr("Codecedant") = dtt1.Rows(0).Item("Codecedant")
            dtr("NumBorderau") = dtt1.Rows(0).Item("NumBorderau")
            dtr("NumBT") = dtt1.Rows(0).Item("NumBT")
            dtr("Opération") = dtt1.Rows(0).Item("Opération")
            dtr("Client") = dtt1.Rows(0).Item("Client")
            dtr("Pièce") = dtt1.Rows(0).Item("Pièce")
            dtr("NID") = dtt1.Rows(0).Item("NID")
            dtr("Adresse") = dtt1.Rows(0).Item("Adresse")
            dtr("NatDotation") = dtt1.Rows(0).Item("NatDotation")
            dtr("NatureDotation") = dtt1.Rows(0).Item("NatureDotation")
            dtr("Autorite") = dtt1.Rows(0).Item("Autorite")
            dtr("Lieu") = dtt1.Rows(0).Item("Lieu")
            dtr("Rachat") = dtt1.Rows(0).Item("Rachat")
            dtr("CoursA") = dtt1.Rows(0).Item("CoursA")
            dts2.Tables("TmpAchat").Rows.Add(dtr)
            cmdb2 = New OleDb.OleDbCommandBuilder(dta2)
            dta2.Update(dts2, "TmpAchat")
            sql = ("select * from Achat where NumBorderau=?")
            dts1.Clear()
            cmd1 = New OleDb.OleDbCommand(sql)
            cmd1.Parameters.AddWithValue("?", Val(numbon))
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Achat")
            dtt1 = dts1.Tables("Achat")
            nb = dtt1.Rows.Count
            ' NumBT is taken from the slip's first row.
            NumBT = dtt1.Rows(0).Item("NumBT")

            sql = ("select * from AchatErr")

            dts2.Clear()
            cmd2 = New OleDb.OleDbCommand(sql)
            dta2 = New OleDb.OleDbDataAdapter(cmd2)
            cmd2.Connection = cnx
            dta2.Fill(dts2, "AchatErr")
            dtt2 = dts2.Tables("AchatErr")


            ' Before deletion, each current Achat row of the slip is appended to AchatErr by
            ' positions 1 to 38, so the two tables must share that column layout.
            For q = 0 To dtt1.Rows.Count - 1

                dtr = dts2.Tables("AchatErr").NewRow
                For c = 1 To 38
                    dtr(c) = dtt1.Rows(q).Item(c)
                Next

                dts2.Tables("AchatErr").Rows.Add(dtr)

            Next
            cmdb2 = New OleDb.OleDbCommandBuilder(dta2)
            dta2.Update(dts2, "AchatErr")
            sql = ("select * from Achat where NumBorderau=?")
            dts1.Clear()
            cmd1 = New OleDb.OleDbCommand(sql)
            cmd1.Parameters.AddWithValue("?", Val(numbon))
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Achat")
            dtt1 = dts1.Tables("Achat")
            nb = dtt1.Rows.Count

            heure1 = dtt1.Rows(0).Item("Heure")
            xutilis = dtt1.Rows(0).Item("Utilisateur")
            ' All Achat rows of the slip are deleted and saved before the replacement is inserted.
            For q = 0 To nb - 1

                dtt1.Rows(q).Delete()

            Next

            cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Achat")

            sql = "select * from TmpAchat"

            dts2.Clear()
            cmd2 = New OleDb.OleDbCommand(sql)
            dta2 = New OleDb.OleDbDataAdapter(cmd2)
            cmd2.Connection = cnx
            dta2.Fill(dts2, "TmpAchat")
            dtt2 = dts2.Tables("TmpAchat")

            ' Every row present in TmpAchat is copied into Achat with Err set to True, not only
            ' the row added above, so TmpAchat must hold only rows meant for this slip.
            For q = 0 To dtt2.Rows.Count - 1
                dtr = dts1.Tables("Achat").NewRow
                For c = 1 To 38
                    dtr(c) = dtt2.Rows(q).Item(c)
                Next
                dtr("Err") = True

                dts1.Tables("Achat").Rows.Add(dtr)

            Next

            cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Achat")

            ' Both tables are read ordered by Ordre and paired by row index, so Devise needs at
            ' least as many rows as Tmpdevise, in the same Ordre sequence; only Caisse and AchatJ
            ' are written back.
            sql = "select * from Tmpdevise  Order by Ordre"

            cmd = New OleDb.OleDbCommand(sql)
            dta = New OleDb.OleDbDataAdapter(cmd)
            cmd.Connection = cnx
            dts.Clear()
            dta.Fill(dts, "Tmpdevise")
            dtt = dts.Tables("Tmpdevise")
            n1 = dtt.Rows.Count

            sql = "select * from Devise Order by Ordre"

            dts1.Clear()
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Devise")
            dtt1 = dts1.Tables("Devise")
            For q = 0 To n1 - 1
                dtt1.Rows(q).Item("Caisse") = dtt.Rows(q).Item("Caisse")
                dtt1.Rows(q).Item("AchatJ") = dtt.Rows(q).Item("AchatJ")
            Next

            cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Devise")

            dtt1.Clear()
            dtt2.Clear()
            ' Pushes any pending edits from the form's bound DeviseBindingSource to the database
            ' through the typed dataset's TableAdapterManager.
            Me.Validate()
            Me.DeviseBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)
            sql = "select * from tmpachat"
            cmd = New OleDb.OleDbCommand(sql)
            dta = New OleDb.OleDbDataAdapter(cmd)
            cmd.Connection = cnx
            dts.Clear()
            dta.Fill(dts, "tmpachat")
            dtt = dts.Tables("tmpachat")
            nb = dtt.Rows.Count

            dtr = dts.Tables("tmpAchat").NewRow
            dts.Tables("tmpAchat").Rows.Add(dtr)
            cmdb = New OleDb.OleDbCommandBuilder(dta)
            dta.Update(dts, "tmpAchat")
            ' The print path depends on defImp. 24 and 5 each open their own form. 0 sets ImpDrct
            ' True, and 3 and 4 set it False, then open the form chosen by defDord 1 to 4. 1 and 2
            ' call FAchat.Impach, and 1 prints a second copy when NbreB is 2.
            If defImp = 24 Then
                FPA24P.Show()
            Else


                Dim y As Integer = 1
                If y = 1 Then
                    If defImp = 5 Then
                        FPA24.Show()
                    End If

                    'IMP


                    If defImp = 0 Then
                        ImpDrct = True
                        If defDord = 1 Then
                            FPA.Show()
                        End If
                        If defDord = 2 Then
                            FPAP.Show()
                        End If
                        If defDord = 3 Then
                            FPA1B.Show()
                        End If
                        If defDord = 4 Then
                            FPAP1B.Show()
                        End If
                    End If
                    If defImp = 2 Then
                        FAchat.Impach()

                    End If
                    If defImp = 1 Then
                        ImpDrct = False
                        FAchat.Impach()
                        If NbreB = 2 Then
                            FAchat.Impach()
                        End If

                    End If

                    If defImp = 3 Then
                        ImpDrct = False
                        If defDord = 1 Then
                            FPA.Show()
                        End If
                        If defDord = 2 Then
                            FPAP.Show()
                        End If
                        If defDord = 3 Then
                            FPA1B.Show()
                        End If
                        If defDord = 4 Then
                            FPAP1B.Show()
                        End If
                    End If
                    If defImp = 4 Then
                        ImpDrct = False
                        If defDord = 1 Then
                            FPA.Show()
                        End If
                        If defDord = 2 Then
                            FPAP.Show()
                        End If
                        If defDord = 3 Then
                            FPA1B.Show()
                        End If
                        If defDord = 4 Then
                            FPAP1B.Show()
                        End If

                    End If

                Else
                    ImpDrct = False
                    FPA.Show()
                End If
            End If

        End If
        ' These last steps run whether or not the balance check passed, so passG is set True and
        ' the menu is shown in both cases.
        Me.Hide()
        FModif.Hide()
        FMenu.Show()
        passG = True
    End Sub
End Class
