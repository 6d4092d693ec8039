' Records one foreign-currency sale entered on this form. It validates identity papers, amount,
' rounding and the blacklist, and picks an operation code and allowance label from the radio
' buttons. When xnbre is 0 it finishes the sale in one pass: it loads the currency's rates,
' numbers the voucher, averages recent purchase rates, writes tmpvente and vente rows, then
' updates the counter, the Devise stock and cash, and the Client record before printing. Otherwise
' it only appends a line to tmpvente and shows Button2. The amount checks read xordre and xcaisse
' as they stand on entry; the single-sale branch reloads both from the devise row afterwards.
Partial Public Class FVente
    Inherits Form

    ''' <summary>
    ''' Each check that fails shows a message, or for xcaisse clears the amount, and returns before
    ''' Button1 is disabled or anything is written to the database.
    ''' </summary>
    Public Sub sav24()
        ' Any failing statement is skipped silently. The blacklist lookup and the sale row save
        ' inspect Err; other failures let the method carry on.
        On Error Resume Next
        Dim xautorit As String


        If TDExpP.Text <> "" Then
            If DateValue(TDExpP.Text) < Today Then
                MsgBox("Date de validité du Passport expirée !!!")
                Exit Sub
            End If

        End If
        If TDExpC.Text <> "" Then
            If DateValue(TDExpC.Text) < Today Then
                MsgBox("Date de validité du CIN expirée !!!")
                Exit Sub
            End If
        End If
        ' The amount may not exceed xcaisse, the stock of the selected currency. An excess clears
        ' the amount and returns without any message.
        If Val(MontantVenduTextBox.Text) > xcaisse Then
            MontantVenduTextBox.Text = 0
            Exit Sub
        End If
        ' The RMRE, RER and RENR client kinds need a country. RMR does not, and its branch below
        ' clears xpays.
        If RMRE.Checked And TPays.Text = "" Then
            MsgBox("Remplir pays !!")
            Exit Sub
        End If
        If RER.Checked And TPays.Text = "" Then
            MsgBox("Remplir pays !!")
            Exit Sub
        End If
        If RENR.Checked And TPays.Text = "" Then
            MsgBox("Remplir pays !!")
            Exit Sub
        End If

        If TPass.Text = "" Then
            MsgBox("Remplir Passport !!")
            Exit Sub
        End If

        If TCNI.Text = "" Then
            MsgBox("Remplir CIN !!")
            Exit Sub
        End If
        If xmontantAch = 0 Then
            MsgBox("Remplir le Montant  !! ")

            Exit Sub
        End If
        ' The counter-value is capped at 100000 unless CSIR is checked. For example, 100000 passes
        ' and 100000.5 is refused.
        If Val(ContreValDHTextBox.Text) > 100000 And CSIR.Checked = False Then
            MsgBox("Dépacement de dotation impossible!!")
            MontantVenduTextBox.Text = 0
            Exit Sub

        End If
        If Len(TCNI.Text) < 3 And xmineur = "N" Then

        End If
        ' The rounding step depends on xordre. Order 7 needs a multiple of 10. Orders 6 and 8 need
        ' a multiple of 50, so 120 is refused because 120 Mod 50 is 20. Order 14 tests xsomme
        ' against 1000. Orders 0, 2, 3, 4 and 11 need a multiple of 5.
        If xordre = 7 Then
            If (xmontantAch Mod 10 <> 0) Then
                rep = MsgBox("Corriger la somme !!", MsgBoxStyle.Exclamation, "Confirmation")
                Exit Sub

            End If
        End If
        Dim xzz As Integer = 0
        xzz = xmontantAch Mod 50
        If xzz <> 0 And (xordre = 6 Or xordre = 8) Then
            rep = MsgBox("Corriger la somme !!", MsgBoxStyle.Exclamation, "Confirmation")
            Exit Sub

        End If
        xzz = xsomme Mod 1000
        If xzz <> 0 And (xordre = 14) Then
            rep = MsgBox("Corriger la somme !!", MsgBoxStyle.Exclamation, "Confirmation")
            Exit Sub

        End If
        xzz = xmontantAch Mod 5
        If xzz <> 0 And (xordre = 0 Or xordre = 2 Or xordre = 3 Or xordre = 4 Or xordre = 11) Then
            rep = MsgBox("Corriger la somme !!", MsgBoxStyle.Exclamation, "Confirmation")
            Exit Sub

        End If
        ' A buyback, with CRachat checked, needs its supporting document in TJRacha.
        If CRachat.Checked And TJRacha.Text = "" Then
            rep = MsgBox("Remplir Justificatif Rachat !!", MsgBoxStyle.Exclamation, "Confirmation")
            Exit Sub

        End If

        ' Err is cleared so the test below reacts only to a failure of this query. OleDb binds the
        ' ? placeholder by position, so the parameter name plays no part.
        Err.Clear()
        sql = "select * from ListeNoire where UCase(CIN)= ?"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        cmd1.Parameters.AddWithValue("@CIN", TCNI.Text)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "ListeNoire")
        dtt1 = dts1.Tables("ListeNoire")
        nb1 = dtt1.Rows.Count

        ' If the lookup itself fails, the sale is stopped rather than carried on unchecked.
        If Err.Number <> 0 Then
            Err.Clear()
            MsgBox("Vérification de la liste Noire impossible !!!")
            Exit Sub
        End If

        If nb1 > 0 Then
            MsgBox("Cette personne est dans la liste Noire !!!")
            Exit Sub

        End If

        ' The defaults MR and "Dotation Touristique" are overridden by each checked purpose button
        ' in turn. If several are checked, the last test wins, with RHaj last.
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
            If RHaj.Checked = True Then
                xcodeOP = "380"
                xdotation = "Dotation Pèrelinage"

            End If


            xcode = "MR"
            xID = "CNI"
        End If
        ' The initial "140" never survives: it is replaced by "450" for a buyback or by "302"
        ' otherwise.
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

        ' The code stays "145" unless RDotT or RMission is checked. In that case xdotation keeps
        ' whatever value it already held.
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

        ' RENR is always recorded as a buyback with code "450", whatever CRachat shows.
        If RENR.Checked = True Then
            xcode = "ENR"
            xcodeOP = "450"
            xID = "PASS"

            xdotation = "Rachat"

        End If
        ' From here on Button1 stays disabled. The exits further down, at the rate check and at
        ' the failed vente save, return with it still disabled.
        Button1.Enabled = False


        ' xnbre chooses the path. At 0 the full sale is posted; any other value only appends a
        ' line to tmpvente.
        If xnbre = 0 Then

            sql = "select * from devise order by ordre"
            dts1.Clear()


            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "devise")
            dtt1 = dts1.Tables("devise")
            nb1 = dtt1.Rows.Count

            xdevise = NatureDeviseTextBox.Text

            ' The row whose Devise matches the form's currency supplies the rates, code, order and
            ' stock. If no row matches, the previous values stay. Caisse1 and Caisse2 are read
            ' here only when the currency sold is "DH".
            For i As Integer = 0 To nb1 - 1

                If dtt1.Rows(i)("Devise") = xdevise Then

                    xcours = dtt1.Rows(i)("VenteClientèle")
                    xcoursA = dtt1.Rows(i)("AchatClientèle")
                    xcoursMoy = dtt1.Rows(i)("AchatInter")

                    xcodeD = dtt1.Rows(i)("Code")

                    xordre = dtt1.Rows(i)("Ordre")

                    xcaisse = dtt1.Rows(i)("Caisse")

                    If dtt1.Rows(i)("Devise") = "DH" Then
                        CaisseU1 = dtt1.Rows(i)("Caisse1")
                        CaisseU2 = dtt1.Rows(i)("Caisse2")
                    End If

                End If

            Next i


            ' xcoursA2 keeps the table's buy rate as the fallback for when no purchase history
            ' exists.
            Dim xcoursA2 As Double
            xcoursA2 = xcoursA
            ' The applied rate may be at most twice the table's sell rate. With a sell rate of
            ' 10.5, 21 passes and 21.01 is refused.
            If Val(CoursAppliquéTextBox.Text) > (2 * xcours) Then
                MsgBox("Corriger le cours !!")
                Exit Sub
            End If

            sql = "select * from Nbre"
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dts1.Clear()
            dta1.Fill(dts1, "Nbre")
            dtt1 = dts1.Tables("Nbre")
            ' The first Nbre row holds the last sale number. The incremented value is written back
            ' only after the vente row saves, so a failed save leaves the counter unchanged.
            NumbonV = dtt1.Rows(0)("nvente")
            dts1.Clear()
            NumbonV += 1
            NumBTV = ""
            ' The number is zero-padded to five digits and followed by the two-digit year, so 42
            ' gives "V00042/yy". At 100000 or more, the number is written without padding.
            If NumbonV < 10 Then NumBTV = "V0000" & CStr(NumbonV) & "/" & (Mid(CStr(Year(Today)), 3, 2))
            If NumbonV >= 10 And NumbonV < 100 Then NumBTV = "V000" & CStr(NumbonV) & "/" & (Mid(CStr(Year(Today)), 3, 2))
            If NumbonV >= 100 And NumbonV < 1000 Then NumBTV = "V00" & CStr(NumbonV) & "/" & (Mid(CStr(Year(Today)), 3, 2))
            If NumbonV >= 1000 And NumbonV < 10000 Then NumBTV = "V0" & CStr(NumbonV) & "/" & (Mid(CStr(Year(Today)), 3, 2))
            If NumbonV >= 10000 Then NumBTV = "V" & CStr(NumbonV) & "/" & (Mid(CStr(Year(Today)), 3, 2))

            xdat2 = Today


            ' Rows are sorted newest first by Num, so the loop below reads the most recent
            ' purchases of the same Ordre up to today.
            sql = "select * from Achat where  CDate(DateO)<='" & xdat2 & "'  and Ordre=" & xordre & "   Order by Num DESC"
            dts1.Clear()
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Achat")
            dtt1 = dts1.Tables("Achat")
            nb1 = dtt1.Rows.Count

            Dim xnb As Integer = 0
            xcoursA = 0
            ' The average covers at most the 10 most recent purchase rates. Rates of 10.0, 10.2
            ' and 10.4 average to 10.2. With no rows, the table's buy rate is used.
            For i As Integer = 0 To nb1 - 1

                xcoursA += dtt1.Rows(i)("CoursAppliqué")
                xnb += 1
                If xnb = 10 Then Exit For

            Next i
            If xnb > 0 Then xcoursA /= xnb Else xcoursA = xcoursA2

            sql = "select * from tmpvente order by ordre"
            dts.Clear()


            cmd = New OleDb.OleDbCommand(sql)

            dta = New OleDb.OleDbDataAdapter(cmd)

            cmd.Connection = cnx

            dta.Fill(dts, "tmpvente")

            dtt = dts.Tables("tmpvente")
            cmdb = New OleDb.OleDbCommandBuilder(dta)
            ' This Update runs right after Fill, before any row is added, so it has no pending
            ' changes to send.
            dta.Update(dts, "tmpvente")


            dtr = dts.Tables("tmpvente").NewRow

            ' The tmpvente row pairs the establishment details from the shared x fields with the
            ' sale data. Err is False here and True in the multi-line branch.
            dtr("Numborderau") = NumbonV
            dtr("Opération") = NumbonV
            dtr("Ordre") = xordre
            dtr("CodeD") = xcodeD
            dtr("NatDotation") = xdotation
            dtr("Cédants") = Mid(xcode, 1, 3)
            dtr("CodeDot") = xcodeOP
            dtr("Err") = False


            If RPerson1.Checked = True Then
                dtr("Autorite") = "P"
            Else
                dtr("Autorite") = "M"
            End If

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
            dtr("Utilisateur") = xutilis

            If ClientTextBox.Text <> "" Then dtr("Client") = ClientTextBox.Text
            If TPass.Text <> "" Then dtr("Pièce") = TPass.Text
            dtr("Adresse") = TAdresse.Text

            dtr("DateO") = Today
            dtr("NatureDevise") = (NatureDeviseTextBox.Text)
            dtr("Heure") = TDate.Text
            ' Pays and Cédants are assigned again further down; the later values, xpays and
            ' xcedant, are the ones stored.
            dtr("Pays") = TPays.Text
            dtr("Codepays") = xcodpays
            dtr("NumBT") = NumBTV
            dtr("Cédants") = xcedant

            If CRachat.Checked = True Then
                xautorit = TJRacha.Text
                dtr("NatureDotation") = xautorit

            End If

            If xmineur = "N" Then

            End If

            dtr("CNI") = TCNI.Text
            dtr("CND") = xCND
            dtr("Pièce") = TPass.Text
            dtr("NID") = xnid
            dtr("RAN") = "INST GEN"
            dtr("RAD") = "16/11/2011"
            dtr("Adresse") = TAdresse.Text


            dtr("Pays") = xpays
            dtr("CodePays") = xcodpays

            dtr("Nationalite") = xnationalite
            dtr("rachat") = xrachat
            dtr("Mineur") = xmineur
            dtr("MontantVendu") = Val(MontantVenduTextBox.Text)
            dtr("CoursAppliqué") = Val(CoursAppliquéTextBox.Text)

            dtr("ContreValDH") = Val(ContreValDHTextBox.Text)
            ' An average of 0 falls back to the table's buy rate for CoursA. Total below still
            ' subtracts xcoursA itself.
            If xcoursA = 0 Then
                dtr("CoursA") = xcoursA2
            Else
                dtr("CoursA") = xcoursA

            End If
            ' Total is the margin over the average buy rate. Selling 100 at 10.8 against an
            ' average of 10.2 gives 100 × 0.6 = 60.
            dtr("Total") = Val(MontantVenduTextBox.Text) * (Val(CoursAppliquéTextBox.Text) - xcoursA)

            dts.Tables("tmpvente").Rows.Add(dtr)
            cmdb = New OleDb.OleDbCommandBuilder(dta)
            dta.Update(dts, "tmpvente")

            passG = False
            nb3 += 1

            ' Pending edits in the bound Devise controls are committed through the
            ' TableAdapterManager before the sale row is written.
            Me.Validate()
            Me.DeviseBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)

            sql = "select * from vente"
            dts1.Clear()


            cmd1 = New OleDb.OleDbCommand(sql)

            dta1 = New OleDb.OleDbDataAdapter(cmd1)

            cmd1.Connection = cnx

            dta1.Fill(dts1, "vente")

            dtt1 = dts1.Tables("vente")
            nb = dtt1.Rows.Count

            dtr1 = dts1.Tables("vente").NewRow

            dtr1("Numborderau") = NumbonV
            dtr1("Opération") = NumbonV
            dtr1("NumBT") = NumBTV
            dtr1("CodeD") = xcodeD
            dtr1("Ordre") = xordre
            ' vente takes its date parsed from TDate, while the tmpvente row used Today.
            dtr1("DateO") = DateValue(TDate.Text)
            dtr1("NatureDevise") = (NatureDeviseTextBox.Text)
            dtr1("Heure") = TDate.Text

            dtr1("NatDotation") = xdotation
            dtr1("Cédants") = Mid(xcode, 1, 3)
            dtr1("CodeDot") = xcodeOP
            dtr1("Utilisateur") = xutilis
            If xmineur = "N" Then

            End If

            dtr1("CNI") = TCNI.Text
            ' The x copies feed the Devise update and the Client record written after the save.
            xCIN = TCNI.Text
            dtr1("CND") = xCND
            dtr1("Pièce") = TPass.Text
            dtr1("NID") = xnid
            dtr1("RAN") = "INST GEN"
            dtr1("RAD") = "16/11/2011"

            dtr1("Pièce") = TPass.Text
            xpass = TPass.Text
            dtr1("Nationalite") = xnationalite


            dtr1("rachat") = xrachat
            If CRachat.Checked = True Then
                xautorit = TJRacha.Text
                dtr1("NatureDotation") = xautorit

            End If


            If RPerson1.Checked = True Then
                dtr1("Autorite") = "P"
            Else
                dtr1("Autorite") = "M"
            End If
            dtr1("Mineur") = xmineur
            dtr1("Adresse") = TAdresse.Text
            xadresse = TAdresse.Text
            dtr1("Pays") = xpays
            dtr1("CodePays") = xcodpays

            If ClientTextBox.Text <> "" Then dtr1("Client") = ClientTextBox.Text

            xnom = ClientTextBox.Text
            dtr1("MontantVendu") = Val(MontantVenduTextBox.Text)
            ' xmontantAch is reset to the confirmed amount. The Devise update below uses this
            ' value.
            xmontantAch = Val(MontantVenduTextBox.Text)
            dtr1("CoursAppliqué") = Val(CoursAppliquéTextBox.Text)
            xcours1 = Val(CoursAppliquéTextBox.Text)
            dtr1("ContreValDH") = Val(ContreValDHTextBox.Text)
            xcontrvalDH = Val(ContreValDHTextBox.Text)
            If xcoursA = 0 Then
                dtr1("CoursA") = xcoursA2
            Else
                dtr1("CoursA") = xcoursA

            End If
            dtr1("Total") = Val(MontantVenduTextBox.Text) * (Val(CoursAppliquéTextBox.Text) - xcoursA)


            ' CaisseGen is debited by the cost at the average buy rate before the save. The
            ' failure path adds back exactly the same amount, so the two expressions must stay
            ' identical.
            CaisseGen -= Val(MontantVenduTextBox.Text) * xcoursA


            dts1.Tables("vente").Rows.Add(dtr1)
            cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
            Err.Clear()
            ' Err is cleared just before, so only a failure of this Update triggers the rollback.
            ' A failure restores CaisseGen, calls FMenu.TmpV and returns before the counter, stock
            ' or client are touched.
            dta1.Update(dts1, "vente")
            If Err.Number <> 0 Then
                Err.Clear()
                CaisseGen += Val(MontantVenduTextBox.Text) * xcoursA
                FMenu.TmpV()
                MsgBox("Enregistrement de la vente impossible !!!")
                Exit Sub
            End If
            totD += xcontrvalDH

            VenteDataGridView.DataSource = VenteBindingSource
            VenteDataGridView.Refresh()

            dts1.Clear()
            sql = "select * from Nbre"
            cmd1 = New OleDb.OleDbCommand(sql)

            dta1 = New OleDb.OleDbDataAdapter(cmd1)

            cmd1.Connection = cnx

            dta1.Fill(dts1, "Nbre")
            dtt1 = dts1.Tables("Nbre")
            ' The voucher number used by this sale becomes the new last number, so the next call
            ' issues NumbonV + 1.
            dtt1.Rows(0)("nvente") = NumbonV

            cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Nbre")

            dts1.Clear()

            sql = "select * from Devise"
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Devise")
            dtt1 = dts1.Tables("Devise")
            nb2 = dtt1.Rows.Count

            ' In the sold currency's row, VenteJ rises and Caisse falls by the amount, and the
            ' sell rate takes the applied rate. Selling 200 at 10.8 gives VenteJ +200, Caisse −200
            ' and VenteClientèle 10.8.
            For i As Integer = 0 To nb2 - 1


                If dtt1.Rows(i)("Code") = xcodeD Then
                    dtt1.Rows(i)("VenteJ") += xmontantAch
                    dtt1.Rows(i)("Caisse") -= xmontantAch
                    If dtt1.Rows(i)("VenteClientèle") <> xcours1 Then dtt1.Rows(i)("VenteClientèle") = xcours1

                End If
            Next i

            ' The "DH" row receives the counter-value in Caisse. It also goes to Caisse1 for the
            ' user "Caissier1" and to Caisse2 for any other user, and both totals are copied to
            ' CaisseU1 and CaisseU2.
            For i As Integer = 0 To nb2 - 1


                If dtt1.Rows(i)("Code") = "DH" Then
                    dtt1.Rows(i)("Caisse") += Val(ContreValDHTextBox.Text)

                    If xutilis = "Caissier1" Then
                        dtt1.Rows(i)("Caisse1") += Val(ContreValDHTextBox.Text)
                    Else
                        dtt1.Rows(i)("Caisse2") += Val(ContreValDHTextBox.Text)
                    End If
                    CaisseU1 = dtt1.Rows(i)("Caisse1")
                    CaisseU2 = dtt1.Rows(i)("Caisse2")

                End If
            Next i
            cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Devise")

            trouve = True

            VentB22()

            dts1.Clear()


            ' Any existing rows for this CNI are deleted and one fresh row is added, so the table
            ' keeps a single row per CNI with Mdot set to the latest counter-value. DataSet table
            ' lookup ignores case, so "client" finds the "Client" table.
            sql = "select * from Client where CNI=?"

            cmd1 = New OleDb.OleDbCommand(sql)
            cmd1.Parameters.AddWithValue("@CNI", xCIN)

            dta1 = New OleDb.OleDbDataAdapter(cmd1)

            cmd1.Connection = cnx

            dta1.Fill(dts1, "Client")
            dtt1 = dts1.Tables("Client")
            nb2 = dtt1.Rows.Count
            If nb2 = 0 Then trouve = False
            If trouve = True Then
                For i As Integer = 0 To nb2 - 1


                    dtt1.Rows(i).Delete()

                Next i
                cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
                dta1.Update(dts1, "client")
            End If

            dtr1 = dts1.Tables("client").NewRow

            dtr1("Nom") = xnom
            dtr1("CNI") = xCIN
            dtr1("Passport") = xpass
            dtr1("Adresse") = xadresse
            dtr1("Mdot") = xcontrvalDH

            dts1.Tables("client").Rows.Add(dtr1)
            cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "client")


            ' tmpvente is reloaded and an empty row is appended to it.
            sql = "select * from tmpvente order by ordre"
            dts.Clear()

            cmd = New OleDb.OleDbCommand(sql)

            dta = New OleDb.OleDbDataAdapter(cmd)

            cmd.Connection = cnx

            dta.Fill(dts, "tmpvente")

            dtt = dts.Tables("tmpvente")

            ImpDrct = False

            dtr = dts.Tables("tmpvente").NewRow

            dts.Tables("tmpvente").Rows.Add(dtr)
            cmdb = New OleDb.OleDbCommandBuilder(dta)
            dta.Update(dts, "tmpvente")


            ' defImp picks the output. Values 0, 3 and 4 open the form chosen by defNbre, with
            ' ImpDrct True only for 0. Value 1 prints through ImpVente, twice when CB2B is
            ' checked, and 2 prints once. Any other value prints nothing.
            If defImp = 0 Then

                ImpDrct = True
                If defNbre = 1 Then FPV.Show()
                If defNbre = 2 Then FPVP.Show()
                If defNbre = 3 Then FPVB1.Show()
                If defNbre = 4 Then FPVP1B.Show()

            End If
            If defImp = 1 Then
                ImpVente()
                If CB2B.Checked = True Then ImpVente()
            End If
            If defImp = 2 Then
                ImpVente()
            End If
            If defImp = 3 Then
                ImpDrct = False
                If defNbre = 1 Then FPV.Show()
                If defNbre = 2 Then FPVP.Show()
                If defNbre = 3 Then FPVB1.Show()
                If defNbre = 4 Then FPVP1B.Show()

            End If

            If defImp = 4 Then

                ImpDrct = False
                If defNbre = 1 Then FPV.Show()
                If defNbre = 2 Then FPVP.Show()
                If defNbre = 3 Then FPVB1.Show()
                If defNbre = 4 Then FPVP1B.Show()

            End If

            ' After output the form is reset by initV, and the grid is unbound and rebound so it
            ' reloads VenteBindingSource.
            ImpDrct = False
            passG = True
            initV()
            VenteDataGridView.DataSource = Nothing
            VenteDataGridView.DataSource = VenteBindingSource
            VenteDataGridView.Refresh()

        Else


            ' This line reuses dts, dta and NumbonV from earlier calls; nothing is refilled or
            ' renumbered here, so dts must already hold the tmpvente table. No vente row, counter,
            ' stock or client update happens on this path.
            dtr = dts.Tables("tmpvente").NewRow

            dtr("Numborderau") = NumbonV
            dtr("Opération") = NumbonV
            dtr("Ordre") = xordre
            dtr("CodeD") = xcodeD
            dtr("NatDotation") = xdotation
            dtr("Cédants") = Mid(xcode, 1, 3)
            dtr("CodeDot") = xcodeOP
            dtr("Err") = True

            If RPerson1.Checked = True Then
                dtr("Autorite") = "P"
            Else
                dtr("Autorite") = "M"
            End If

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
            dtr("Utilisateur") = xutilis

            If ClientTextBox.Text <> "" Then dtr("Client") = ClientTextBox.Text
            If TPass.Text <> "" Then dtr("Pièce") = TPass.Text
            dtr("Adresse") = TAdresse.Text

            dtr("DateO") = Today
            dtr("NatureDevise") = (NatureDeviseTextBox.Text)
            dtr("Heure") = TDate.Text
            dtr("Pays") = TPays.Text
            dtr("Codepays") = xcodpays
            dtr("NumBT") = NumBTV
            dtr("Cédants") = xcedant
            If CRachat.Checked = True Then
                xautorit = TJRacha.Text
                dtr("NatureDotation") = xautorit

            End If

            ' CNI is stored only when xmineur is "N".
            If xmineur = "N" Then
                dtr("CNI") = TCNI.Text

            End If
            dtr("CND") = xCND
            dtr("Pièce") = TPass.Text
            dtr("NID") = xnid
            dtr("RAN") = "INST GEN"
            dtr("RAD") = "16/11/2011"
            dtr("Adresse") = TAdresse.Text


            dtr("Pays") = xpays
            dtr("CodePays") = xcodpays

            dtr("Nationalite") = xnationalite
            dtr("rachat") = xrachat
            dtr("Mineur") = xmineur
            dtr("MontantVendu") = Val(MontantVenduTextBox.Text)
            dtr("CoursAppliqué") = Val(CoursAppliquéTextBox.Text)

            dtr("ContreValDH") = Val(ContreValDHTextBox.Text)
            ' Unlike the single sale, CoursA takes xcoursA as it stands, with no fallback for 0.
            dtr("CoursA") = xcoursA

            dtr("Total") = Val(MontantVenduTextBox.Text) * (Val(CoursAppliquéTextBox.Text) - xcoursA)

            dts.Tables("tmpvente").Rows.Add(dtr)
            cmdb = New OleDb.OleDbCommandBuilder(dta)
            dta.Update(dts, "tmpvente")
            ' Button2 writes the client record from these, as the single sale does above.
            xCIN = TCNI.Text : xpass = TPass.Text : xadresse = TAdresse.Text : xnom = ClientTextBox.Text

            passG = False
            nb3 += 1

            Me.Validate()
            Me.DeviseBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)
            ' The amount fields are cleared for the next line, and Button2 is shown and enabled to
            ' complete the sale.
            MontantVenduTextBox.Text = ""
            ContreValDHTextBox.Text = ""
            Button2.Visible = True
            Button2.Enabled = True

        End If

    End Sub
End Class
