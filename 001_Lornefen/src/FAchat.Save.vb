' Validates and saves a currency purchase entered on this form, then hands the slip to printing
' and returns to the menu. Before anything is written, the click runs its checks: the country for
' non-MR cedants, a non-zero amount, an identity number above the DH threshold, a multiple rule
' keyed by the currency order, the slip rate, and the ListeNoire table. In mode 0 it takes the
' next slip number from Nbre, writes the purchase to tmpachat and Achat, moves the amounts in
' Devise, stores the counter and the client, then routes printing through defImp and defDord. In
' mode 1 it only stages a tmpachat row flagged Err and offers Button2. The steps pass their data
' through shared variables and reused datasets, so the order of these blocks matters.
Partial Public Class FAchat
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' xnbre still holds the mode of the previous click here, because it is only reassigned
        ' from RB1 and RB2 two lines below, so FMenu.tmpA runs when that earlier mode was 0.
        If xnbre = 0 Then FMenu.tmpA()
        Defaut()
        ' Mode 0 records the purchase fully and mode 1 only stages a tmpachat row; when neither
        ' radio button is checked xnbre keeps its earlier value.
        If RB1.Checked = True Then xnbre = 0
        If RB2.Checked = True Then xnbre = 1

        ' From here a runtime error skips to the next statement instead of stopping the handler,
        ' and only the Achat save further down tests Err.Number to react to one.
        On Error Resume Next
        ' Each of the three non-MR cedant kinds, RMRE, RER and RENR, requires TPays to be filled,
        ' while RMR needs no country and has xpays cleared further down.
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


        ' xmontantAch is not read from the amount box in this handler, so it must already hold the
        ' purchase amount, and a zero amount stops the save.
        If xmontantAch = 0 Then
            MsgBox("Remplir le Montant  !! ")
            Exit Sub
        End If

        xCIN = TIdentifiant.Text
        ' totD is tested before the current purchase is added to it, once the purchase is stored
        ' further down. An identity number is demanded when this purchase reaches 100000 DH or
        ' when earlier purchases already exceed 100000 DH.
        If (xcontrvalDH >= 100000 Or totD > 100000) And xnbre = 0 And xCIN = "" Then
            MsgBox("Corriger Pièce d'identité  !! ")
            Exit Sub
        End If

        ' The multiple rules below are keyed by xordre, the currency's order number, and run
        ' before mode 0 reloads xordre from the devise table, so they use the value it already
        ' holds.
        If xordre = 7 Then
            If xmontantAch Mod 10 <> 0 Then
                rep = MsgBox("Corriger la somme !!", 48, "Confirmation")
                Exit Sub
            End If
        End If

        Dim reste As Integer = 0
        reste = xmontantAch Mod 50
        ' For order 6 or 8 the amount must be a multiple of 50: 120 leaves 20 and is refused,
        ' while 150 leaves 0 and passes.
        If reste <> 0 And (xordre = 6 Or xordre = 8) Then
            rep = MsgBox("Corriger la somme !!", 48, "Confirmation")
            Exit Sub
        End If

        ' Order 14 tests xsomme rather than xmontantAch, in multiples of 1000, so 2500 leaves 500
        ' and is refused.
        reste = xsomme Mod 1000
        If reste <> 0 And xordre = 14 Then
            rep = MsgBox("Corriger la somme !!", 48, "Confirmation")
            Exit Sub
        End If

        ' Orders 0, 2, 3, 4 and 11 need a multiple of 5, so 12 leaves 2 and is refused.
        reste = xmontantAch Mod 5
        If reste <> 0 And (xordre = 0 Or xordre = 2 Or xordre = 3 Or xordre = 4 Or xordre = 11) Then
            rep = MsgBox("Corriger la somme !!", 48, "Confirmation")
            Exit Sub
        End If

        ' Any row whose upper-cased CIN equals the typed identity stops the operation before
        ' anything is written, and the identity is passed as a parameter rather than joined into
        ' the SQL text.
        sql = "select * from ListeNoire where UCase(CIN)= ?"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        cmd1.Parameters.AddWithValue("?", TIdentifiant.Text)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "ListeNoire")
        dtt1 = dts1.Tables("ListeNoire")
        nb1 = dtt1.Rows.Count
        If nb1 > 0 Then MsgBox("Cette personne est dans la liste Noire !!!") : Exit Sub

        ' xNatureMR is Autres for every cedant kind, and only RMR with one of its sub-options
        ' changes it. The codes are 160, 190, 210 or 195 for the MR sub-kinds, 140 for MRE, 145
        ' for ER and 100 for ENR, each paired with the identity type CNI, CIM or PASS that goes
        ' into NID.
        xNatureMR = "Autres"
        If RMR.Checked = True Then
            xcodeOP = "MR"
            xpays = ""
            If RRègle.Checked = True Then xcodeOP = "160" : xNatureMR = "Réglement d'exportation"
            If RGain.Checked = True Then xcodeOP = "190" : xNatureMR = "Gains"
            If RRCession.Checked = True Then xcodeOP = "210" : xNatureMR = "Rétrocession"
            If RAutre.Checked = True Then xcodeOP = "195" : xNatureMR = "Autres"
            xcode = "MR"
            xID = "CNI"
        End If
        If RMRE.Checked = True Then xcode = "MRE" : xcodeOP = "140" : xID = "CNI"
        If RER.Checked = True Then xcode = "ER" : xcodeOP = "145" : xID = "CIM"
        If RENR.Checked = True Then xcode = "ENR" : xcodeOP = "100" : xID = "PASS"

        ' The button is disabled before the save path starts, so a second click cannot enter it;
        ' it is re-enabled only when the Achat save fails.
        Button1.Enabled = False
        Dim i, j

        xcours1 = Val(CoursAppliquéTextBox.Text)

        If xnbre = 0 Then
            ' The devise scan loads the row whose Devise matches the chosen currency: its
            ' AchatClientèle rate becomes both xcours and the starting xcoursMoy, and its Code and
            ' Ordre are loaded too. The DH row supplies the two till balances.
            sql = "select * from devise order by ordre"
            dts1.Clear()
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "devise")
            dtt1 = dts1.Tables("devise")
            nb1 = dtt1.Rows.Count
            xdevise = NatureDeviseTextBox.Text
            For i = 0 To nb1 - 1
                If dtt1.Rows(i).Item("Devise") = xdevise Then xcours = dtt1.Rows(i).Item("AchatClientèle") : xcoursMoy = dtt1.Rows(i).Item("AchatClientèle") : xcodeD = dtt1.Rows(i).Item("Code") : xordre = dtt1.Rows(i).Item("Ordre")
                If dtt1.Rows(i).Item("Devise") = "DH" Then
                    CaisseU1 = dtt1.Rows(i).Item("Caisse1")
                    CaisseU2 = dtt1.Rows(i).Item("Caisse2")
                End If
            Next

            ' A typed rate above twice the stored client buying rate is refused: with a stored
            ' 10.5, 21 passes and 21.5 is refused.
            If Val(CoursAppliquéTextBox.Text) > 2 * xcours Then MsgBox("Corriger le cours !!") : Exit Sub

            ' The first Nbre row holds the last slip number, and the new number is that plus one.
            ' It is written back to Nbre only after the Achat row has been stored.
            sql = "select * from Nbre"
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dts1.Clear()
            dta1.Fill(dts1, "Nbre")
            dtt1 = dts1.Tables("Nbre")
            numbon = dtt1.Rows(0).Item("nachat")
            numbon = numbon + 1
            dts1.Clear()
            ' NumBT is "A", then the number padded to five digits, "/" and the last two digits of
            ' the year. For example, 42 gives "A00042/" plus those two digits. From 10000 on, the
            ' number is written without padding.
            If numbon < 10 Then NumBT = "A0000" & numbon & "/" & Mid(Year(Today), 3, 2)
            If numbon >= 10 And numbon < 100 Then NumBT = "A000" & numbon & "/" & Mid(Year(Today), 3, 2)
            If numbon >= 100 And numbon < 1000 Then NumBT = "A00" & numbon & "/" & Mid(Year(Today), 3, 2)
            If numbon >= 1000 And numbon < 10000 Then NumBT = "A0" & numbon & "/" & Mid(Year(Today), 3, 2)
            If numbon >= 10000 Then NumBT = "A" & numbon & "/" & Mid(Year(Today), 3, 2)


            ' tmpachat receives the full slip, including the establishment details held in shared
            ' variables. Err = False marks it as a recorded purchase, and long text is cut to 50
            ' characters, 12 for Pièce and 3 for Cédants.
            sql = "select * from tmpachat"
            cmd = New OleDb.OleDbCommand(sql)
            dta = New OleDb.OleDbDataAdapter(cmd)
            cmd.Connection = cnx
            dts.Clear()
            dta.Fill(dts, "tmpachat")
            dtt = dts.Tables("tmpachat")
            nb = dtt.Rows.Count
            dtr = dts.Tables("tmpAchat").NewRow
            dtr.Item("Numborderau") = numbon
            dtr.Item("Opération") = numbon
            dtr.Item("Ordre") = xordre
            dtr.Item("CodeD") = xcodeD
            dtr.Item("NatDotation") = Mid(xcédant, 1, 50)

            dtr.Item("Cédants") = Mid(xcode, 1, 3)
            dtr.Item("Codecedant") = xcodeOP
            dtr.Item("NatureMR") = xNatureMR
            dtr.Item("Err") = False

            dtr.Item("Utilisateur") = xutilis
            xident = CIdentifiant.Text
            If xident <> "" Then
                dtr.Item("NatureDotation") = Mid(xident, 1, 50)
            End If

            If TIdentifiant.Text <> "" Then dtr.Item("Autorite") = Mid(TIdentifiant.Text, 1, 50)
            If TNDDI.Text <> "" Then dtr.Item("Lieu") = TNDDI.Text
            If ClientTextBox.Text <> "" Then dtr.Item("Client") = ClientTextBox.Text

            ' NID takes the identity type chosen from the cedant kind above, and it is stored only
            ' when a document number has been entered.
            If PièceTextBox.Text <> "" Then dtr.Item("Pièce") = Mid(PièceTextBox.Text, 1, 12) : dtr.Item("NID") = xID


            xadresse = TAdresseC.Text
            If xadresse <> "" Then dtr.Item("Adresse") = xadresse


            ' DateO keeps only the date that DateValue reads from TDate, while Heure keeps the
            ' whole TDate text.
            dtr.Item("DateO") = DateValue(TDate.Text)
            dtr.Item("NomEtab") = xEtablis
            dtr.Item("AdressEtab") = AdressEtab
            dtr.Item("NumAutorise") = codEtablis
            dtr.Item("VilleEtab") = xvilleE
            dtr.Item("Tél") = xTel
            dtr.Item("Fax") = xFax
            dtr.Item("RC") = xRC
            dtr.Item("IF") = xIF
            dtr.Item("ICE") = xICE
            dtr.Item("CNSS") = xCNSS
            dtr.Item("patente") = xPatente
            dtr.Item("Compte") = xCompte
            dtr.Item("Capital") = XCapital

            dtr.Item("NatureDevise") = NatureDeviseTextBox.Text
            dtr.Item("Heure") = TDate.Text
            dtr.Item("Pays") = TPays.Text
            dtr.Item("Codepays") = xcodpays
            dtr.Item("NumBT") = NumBT
            ' Val reads the leading number in each box and gives 0 when the text does not start
            ' with one.
            dtr.Item("MontantAcheté") = Val(MontantAchetéTextBox.Text)
            dtr.Item("CoursAppliqué") = Val(CoursAppliquéTextBox.Text)

            dtr.Item("ContreValDH") = Val(ContreValDHTextBox.Text)

            dts.Tables("tmpAchat").Rows.Add(dtr)
            ' The command builder derives the INSERT from the select that filled dta, and Update
            ' then sends the row just added.
            cmdb = New OleDb.OleDbCommandBuilder(dta)
            dta.Update(dts, "tmpAchat")

            ' passG stays False while the save runs and is set True only just before initAch; nb3
            ' rises once for each saved or staged operation.
            passG = False
            nb3 = nb3 + 1
            ' Pending edits bound through DeviseBindingSource are committed, and the typed
            ' ChangeGDataSet is saved through its table adapter manager.
            Me.Validate()
            DeviseBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)
            ' Achat gets the same purchase fields as tmpachat, without the establishment details
            ' or the Err flag.
            sql = "select * from Achat "
            dts1.Clear()
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Achat")
            dtt1 = dts1.Tables("Achat")
            nb = dtt1.Rows.Count
            dtr1 = dts1.Tables("Achat").NewRow
            dtr1.Item("Numborderau") = numbon
            dtr1.Item("Opération") = numbon
            dtr1.Item("NumBT") = NumBT
            dtr1.Item("CodeD") = xcodeD
            dtr1.Item("Pays") = TPays.Text
            dtr1.Item("Codepays") = xcodpays
            dtr1.Item("Ordre") = xordre
            dtr1.Item("DateO") = DateValue(TDate.Text)
            dtr1.Item("NatureDevise") = NatureDeviseTextBox.Text
            dtr1.Item("Heure") = TDate.Text
            dtr1.Item("NatDotation") = Mid(xcédant, 1, 50)
            dtr1.Item("Cédants") = Mid(xcode, 1, 3)
            dtr1.Item("Codecedant") = xcodeOP
            dtr1.Item("NatureMR") = xNatureMR
            If ClientTextBox.Text <> "" Then dtr1.Item("Client") = ClientTextBox.Text
            If PièceTextBox.Text <> "" Then dtr1.Item("Pièce") = PièceTextBox.Text
            If xident <> "" Then dtr1.Item("NatureDotation") = xident
            If TIdentifiant.Text <> "" Then dtr1.Item("Autorite") = TIdentifiant.Text
            If TNDDI.Text <> "" Then dtr1.Item("Lieu") = TNDDI.Text
            dtr1.Item("Utilisateur") = xutilis
            If xadresse <> "" Then dtr1.Item("Adresse") = xadresse
            dtr1.Item("MontantAcheté") = Val(MontantAchetéTextBox.Text)
            dtr1.Item("CoursAppliqué") = Val(CoursAppliquéTextBox.Text)
            dtr1.Item("ContreValDH") = Val(ContreValDHTextBox.Text)
            dts1.Tables("Achat").Rows.Add(dtr1)
            cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
            ' Only a failed save of the purchase stops here: the tills, the counter and the client
            ' are written below, once the purchase is stored.
            Err.Clear()
            dta1.Update(dts1, "Achat")
            If Err.Number <> 0 Then
                MsgBox("Opération non enregistrée !!")
                Button1.Enabled = True
                Exit Sub
            End If
            ' Both totals grow only after a stored purchase: totD adds xcontrvalDH and CaisseGen
            ' adds the counter-value read from its box.
            totD = totD + xcontrvalDH
            CaisseGen = CaisseGen + Val(ContreValDHTextBox.Text)
            dts1.Clear()

            ' In the bought currency's row, AchatJ, Caisse and AchatInter rise by the foreign
            ' amount, VenteInter rises by the DH counter-value, and AchatClientèle takes the typed
            ' rate.
            sql = "select * from Devise"
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Devise")
            dtt1 = dts1.Tables("Devise")
            xcours1 = Val(CoursAppliquéTextBox.Text)
            nb2 = dtt1.Rows.Count

            For j = 0 To nb2 - 1
                If dtt1.Rows(j).Item("Code") = xcodeD Then
                    dtt1.Rows(j).Item("AchatJ") = dtt1.Rows(j).Item("AchatJ") + xmontantAch
                    dtt1.Rows(j).Item("Caisse") = dtt1.Rows(j).Item("Caisse") + xmontantAch
                    dtt1.Rows(j).Item("AchatInter") = dtt1.Rows(j).Item("AchatInter") + xmontantAch
                    dtt1.Rows(j).Item("VenteInter") = dtt1.Rows(j).Item("VenteInter") + Val(ContreValDHTextBox.Text)
                    If dtt1.Rows(j).Item("AchatClientèle") <> xcours1 Then dtt1.Rows(j).Item("AchatClientèle") = xcours1
                    ' xcoursMoy becomes the highest of its start value, the typed rate and the
                    ' stored rate, which now equals the typed rate: a start of 10.5 and a typed
                    ' 10.8 give 10.8.
                    If xcoursMoy < xcours1 Then xcoursMoy = xcours1
                    If xcoursMoy < dtt1.Rows(j).Item("AchatClientèle") Then xcoursMoy = dtt1.Rows(j).Item("AchatClientèle")
                End If
            Next
            For j = 0 To nb2 - 1
                ' The DH counter-value leaves the general Caisse and the user's own till, Caisse1
                ' for Caissier1 and Caisse2 for any other user. For example, 5000 paid out of a
                ' Caisse of 80000 leaves 75000, and CaisseU1 and CaisseU2 then take the new
                ' balances.
                If dtt1.Rows(j).Item("Code") = "DH" Then
                    dtt1.Rows(j).Item("Caisse") = dtt1.Rows(j).Item("Caisse") - Val(ContreValDHTextBox.Text)
                    If xutilis = "Caissier1" Then
                        dtt1.Rows(j).Item("Caisse1") = dtt1.Rows(j).Item("Caisse1") - Val(ContreValDHTextBox.Text)
                    Else
                        dtt1.Rows(j).Item("Caisse2") = dtt1.Rows(j).Item("Caisse2") - Val(ContreValDHTextBox.Text)
                    End If
                    CaisseU1 = dtt1.Rows(j).Item("Caisse1")
                    CaisseU2 = dtt1.Rows(j).Item("Caisse2")
                End If
            Next


            cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Devise")

            AchatDataGridView.DataSource = ""
            AchatDataGridView.Refresh()

            AchatDataGridView.Refresh()
            AchatDataGridView.DataSource = Nothing
            AchatDataGridView.Refresh()
            Dim dd As DateTime

            dd = DateTime.Now
            ' Mid turns the DateTime into its default string and keeps the first ten characters,
            ' the date part in formats such as dd/MM/yyyy, and that text is compared with DateO
            ' inside the SQL.
            Dim dte As String = Mid(dd.AddDays(-8), 1, 10)
            sql = "select * from Achat where DateO>='" & dte & "'"

            dts1.Clear()
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Achat")
            dtt1 = dts1.Tables("Achat")
            nb = dtt1.Rows.Count
            dts1.Clear()
            ' nachat is set to numbon, so the next purchase gets numbon + 1. When the Achat save
            ' fails, the handler exits before this point and the same number comes up again.
            sql = "select * from Nbre"
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Nbre")
            dtt1 = dts1.Tables("Nbre")
            nb = dtt1.Rows(0).Item("nachat")
            dtt1.Rows(0).Item("nachat") = numbon
            cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Nbre")

            AchB22()
            xCIN = TIdentifiant.Text
            ' Clients are matched on the trimmed CNI. An unknown CNI adds a client row with the DH
            ' counter-value, and a known one only has its passport number refreshed, when one is
            ' entered.
            If xCIN <> "" Then
                trouve = False
                dts1.Clear()
                sql = "select * from Client where Trim(CNI)=?"
                cmd1 = New OleDb.OleDbCommand(sql)
                cmd1.Parameters.AddWithValue("?", Trim(xCIN))
                dta1 = New OleDb.OleDbDataAdapter(cmd1)
                cmd1.Connection = cnx
                dta1.Fill(dts1, "Client")
                dtt1 = dts1.Tables("Client")
                nb2 = dtt1.Rows.Count
                ' Several rows with the same CNI count as a known client, and only the first of
                ' them gets the passport number.
                If nb2 = 0 Then trouve = False
                If nb2 > 0 Then trouve = True
                If trouve = False Then
                    xnom = ClientTextBox.Text
                    dtr1 = dts1.Tables("client").NewRow
                    dtr1.Item("Nom") = xnom
                    dtr1.Item("CNI") = xCIN
                    dtr1.Item("Passport") = PièceTextBox.Text
                    dtr1.Item("Adresse") = xadresse
                    dtr1.Item("Montant") = xcontrvalDH
                    dts1.Tables("client").Rows.Add(dtr1)
                    cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
                    dta1.Update(dts1, "client")

                Else
                    If PièceTextBox.Text <> "" Then dtt1.Rows(0).Item("Passport") = PièceTextBox.Text
                    cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
                    dta1.Update(dts1, "client")
                End If
            End If


            ' ImpDrct is True only on the defImp 0 path below and False on every other path.
            ImpDrct = False

            ' An empty row is added after the slip row, so tmpachat gains two rows for each
            ' recorded purchase.
            dtr = dts.Tables("tmpAchat").NewRow
            dts.Tables("tmpAchat").Rows.Add(dtr)
            cmdb = New OleDb.OleDbCommandBuilder(dta)
            dta.Update(dts, "tmpAchat")

            ' defImp chooses the output: 24 shows FPA24P and 5 shows FPA24. 0 marks the print as
            ' direct and shows the form picked by defDord 1 to 4, while 3 and 4 show the same
            ' defDord form without marking it direct.
            If defImp = 24 Then
                FPA24P.Show()
            Else
                Dim DefImp1 As Integer
                DefImp1 = 1

                If DefImp1 = 1 Then
                    If defImp = 5 Then FPA24.Show()
                    If defImp = 0 Then
                        ImpDrct = True
                        If defDord = 1 Then FPA.Show()
                        If defDord = 2 Then FPAP.Show()
                        If defDord = 3 Then FPA1B.Show()
                        If defDord = 4 Then FPAP1B.Show()
                    End If
                    If defImp = 2 Then Call Impach()
                    ' Impach runs once, again when NbreB is 2, and again when CB2B is checked, so
                    ' NbreB 2 with CB2B checked prints three times.
                    If defImp = 1 Then
                        ImpDrct = False
                        Impach()
                        If NbreB = 2 Then Call Impach()
                        If CB2B.Checked = True Then Call Impach()

                    End If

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
                Else
                    ImpDrct = False
                    FPA.Show()
                End If
            End If
            ' The form is reset and hidden only after printing has been started, and the menu
            ' comes back.
            ' Mono raises the slip screen's Activated (its Fill and timer) only once this click
            ' handler lets messages through, not inside Show as Windows does.
            Application.DoEvents()
            passG = True
            initAch()
            Me.Hide()
            FMenu.Show()
        Else

            ' Mode 1 writes only tmpachat, with Err = True, and leaves Achat, Devise, Nbre and
            ' Client untouched. numbon, NumBT, xordre and xcodeD keep whatever values they already
            ' hold, because this branch does not reload them.
            sql = "select * from tmpachat"
            cmd = New OleDb.OleDbCommand(sql)
            dta = New OleDb.OleDbDataAdapter(cmd)
            cmd.Connection = cnx
            dts.Clear()
            dta.Fill(dts, "tmpachat")
            dtt = dts.Tables("tmpachat")
            nb = dtt.Rows.Count
            dtr = dts.Tables("tmpAchat").NewRow
            dtr.Item("Numborderau") = numbon
            dtr.Item("Opération") = numbon
            dtr.Item("Ordre") = xordre
            dtr.Item("CodeD") = xcodeD
            dtr.Item("NatDotation") = Mid(xcédant, 1, 50)

            dtr.Item("Cédants") = Mid(xcode, 1, 3)
            dtr.Item("Codecedant") = xcodeOP
            dtr.Item("NatureMR") = xNatureMR
            dtr.Item("Err") = True


            dtr.Item("Utilisateur") = xutilis

            xident = CIdentifiant.Text
            If xident <> "" Then
                dtr.Item("NatureDotation") = xident
            End If

            If TIdentifiant.Text <> "" Then dtr.Item("Autorite") = TIdentifiant.Text
            If TNDDI.Text <> "" Then dtr.Item("Lieu") = TNDDI.Text

            dtr.Item("NomEtab") = xEtablis
            dtr.Item("AdressEtab") = AdressEtab
            dtr.Item("NumAutorise") = codEtablis
            dtr.Item("VilleEtab") = xvilleE
            dtr.Item("Tél") = xTel
            dtr.Item("Fax") = xFax
            dtr.Item("RC") = xRC
            dtr.Item("IF") = xIF
            dtr.Item("ICE") = xICE
            dtr.Item("CNSS") = xCNSS
            dtr.Item("patente") = xPatente
            dtr.Item("Compte") = xCompte
            dtr.Item("Capital") = XCapital

            If ClientTextBox.Text <> "" Then dtr.Item("Client") = ClientTextBox.Text
            If PièceTextBox.Text <> "" Then dtr.Item("Pièce") = Mid(PièceTextBox.Text, 1, 12) : dtr.Item("NID") = xID


            xadresse = TAdresseC.Text
            If xadresse <> "" Then dtr.Item("Adresse") = xadresse
            dtr.Item("DateO") = DateValue(TDate.Text)

            dtr.Item("NatureDevise") = NatureDeviseTextBox.Text
            dtr.Item("Heure") = TDate.Text
            dtr.Item("Pays") = TPays.Text
            dtr.Item("Codepays") = xcodpays
            dtr.Item("NumBT") = NumBT
            dtr.Item("MontantAcheté") = Val(MontantAchetéTextBox.Text)
            dtr.Item("CoursAppliqué") = Val(CoursAppliquéTextBox.Text)
            xcours1 = Val(CoursAppliquéTextBox.Text)
            dtr.Item("ContreValDH") = Val(ContreValDHTextBox.Text)
            dts.Tables("tmpAchat").Rows.Add(dtr)
            cmdb = New OleDb.OleDbCommandBuilder(dta)
            dta.Update(dts, "tmpAchat")

            passG = False
            nb3 = nb3 + 1
            Me.Validate()
            DeviseBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)
            ' The amount box is cleared and Button1 stays disabled, leaving Button2, now shown and
            ' enabled, as the next step.
            MontantAchetéTextBox.Text = ""
            Button2.Visible = True
            Button2.Enabled = True
            Button1.Enabled = False

        End If
    End Sub

End Class
