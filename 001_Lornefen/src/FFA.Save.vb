' Saves a foreign-currency purchase entered on the form when Button1 is clicked. The handler first
' checks the country, the amount, the identity document, the rounding rules for each currency
' order and a blacklist, and stops with a message at the first failure. It then derives the
' operation and document codes from the checked options, reads the currency's rates and the next
' voucher number, and adds a row to tmpachat. Only when xnbre is 0 does it also add the row to
' Achat, store the new voucher number, update the currency and dirham cash balances, record the
' client and start printing. Every step goes through the connection cnx and the dataset and
' adapter fields, which are cleared and refilled at each step, so the steps must run in this
' order.
Partial Public Class FFA
    Inherits System.Windows.Forms.Form

    'Cette procédure gère l'enregistrement des données.

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' With On Error Resume Next, a failing statement is skipped and the handler carries on, so
        ' a failed query or update further down does not stop the later writes.
        On Error Resume Next

        ' The country is required for the RMRE, RER and RENR options; RMR has no such check and
        ' clears xpays later.
        If (RMRE.Checked = True And TPays.Text = "") Then
            MsgBox("Remplir pays !!")
            Exit Sub

        End If
        If (RER.Checked = True And TPays.Text = "") Then
            MsgBox("Remplir pays !!")
            Exit Sub

        End If
        If (RENR.Checked = True And TPays.Text = "") Then
            MsgBox("Remplir pays !!")
            Exit Sub

        End If
        ' A zero amount is rejected before any database access.
        If xmontantAch = 0 Then
            MsgBox("Remplir le Montant  !! ")
            Exit Sub
        End If

        xCIN = TIdentifiant.Text
        ' A counter-value of 100000 or more, or a running total totD above 100000, needs an
        ' identity number when xnbre is 0; for example, 120000 with an empty TIdentifiant stops
        ' here.
        If (xcontrvalDH >= 100000 Or totD > 100000) And xnbre = 0 And xCIN = "" Then
            MsgBox("Corriger Pièce d'identité  !! ")
            Exit Sub
        End If

        ' totD accumulates the counter-value across saves and feeds the threshold test above on
        ' the next click.
        totD = totD + xcontrvalDH


        ' xordre here holds the value left by earlier code, because the devise lookup below
        ' assigns it afterwards; order 7 requires a multiple of 10.
        If xordre = 7 Then
            If xmontantAch Mod 10 <> 0 Then
                rep = MsgBox("Corriger la somme !!", vbExclamation, "Confirmation")
                Exit Sub
            End If
        End If


        Dim y As Integer = 0
        y = CInt(xmontantAch Mod 50)

        ' Orders 6 and 8 need a multiple of 50: 120 leaves 20 and is refused, while 150 passes.
        If y <> 0 And (xordre = 6 Or xordre = 8) Then
            rep = MsgBox("Corriger la somme !!", vbExclamation, "Confirmation")
            Exit Sub
        End If
        y = CInt(xsomme Mod 1000)
        ' Order 14 is tested on xsomme, not xmontantAch, and needs a multiple of 1000.
        If y <> 0 And xordre = 14 Then
            rep = MsgBox("Corriger la somme !!", vbExclamation, "Confirmation")
            Exit Sub
        End If

        y = CInt(xmontantAch Mod 5)

        ' Orders 0, 2, 3, 4 and 11 need a multiple of 5; orders not named in any of these tests
        ' have no rounding rule.
        If y <> 0 And (xordre = 0 Or xordre = 2 Or xordre = 3 Or xordre = 4 Or xordre = 11) Then
            rep = MsgBox("Corriger la somme !!", vbExclamation, "Confirmation")
            Exit Sub
        End If

        ' Any ListeNoire row whose upper-cased CIN equals the typed identifier blocks the save;
        ' the identifier is passed as a parameter, not joined into the SQL.
        sql = "select * from ListeNoire where UCase(CIN)= ?"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        cmd1.Parameters.AddWithValue("@CIN", TIdentifiant.Text)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "ListeNoire")
        dtt1 = dts1.Tables("ListeNoire")
        nb1 = dtt1.Rows.Count

        If nb1 > 0 Then
            MsgBox("Cette personne est dans la liste Noire !!!")
            Exit Sub

        End If

        ' Within the RMR branch later checks override earlier ones, so the last checked sub-option
        ' decides xcodeOP and xNatureMR; if none is checked, xcodeOP stays MR.
        xNatureMR = "Autres"
        If RMR.Checked = True Then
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

        ' Each customer type sets xcode, the operation code and the document type xID that is
        ' stored with the piece number; outside RMR, xNatureMR stays Autres.
        If RMRE.Checked = True Then
            xcode = "MRE"
            xcodeOP = "140"
            xID = "CNI"
        End If
        If RER.Checked = True Then
            xcode = "ER"
            xcodeOP = "145"
            xID = "CIM"

        End If
        If RENR.Checked = True Then
            xcode = "ENR"
            xcodeOP = "100"
            xID = "PASS"
        End If
        ' Button1 is disabled before any write so the save cannot start twice; this procedure
        ' never enables it again.
        Button1.Enabled = False

        sql = "select * from devise order by ordre"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "devise")
        dtt1 = dts1.Tables("devise")
        nb1 = dtt1.Rows.Count
        xdevise = NatureDeviseTextBox.Text
        ' Rates, code and order come from the first devise row whose Devise matches the currency
        ' box; with no match they keep their earlier values.
        For i1 As Object = 0 To nb1 - 1
            If dtt1.Rows(CInt(i1)).Item("Devise") = xdevise Then
                xcours = dtt1.Rows(CInt(i1)).Item("AchatClientèle")
                xcoursMoy = dtt1.Rows(CInt(i1)).Item("AchatInter")
                xcodeD = dtt1.Rows(CInt(i1)).Item("Code")
                xordre = dtt1.Rows(CInt(i1)).Item("Ordre")

                Exit For

            End If

        Next i1

        sql = "select * from Nbre"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "Nbre")
        dtt1 = dts1.Tables("Nbre")
        ' The next voucher number is the stored nachat plus one; it is written back to Nbre only
        ' in the xnbre = 0 branch.
        numbon = dtt1.Rows(0).Item("nachat")
        numbon = numbon + 1
        dts1.Clear()
        ' Zero-padding gives five digits after A, then a slash and the current year's last two
        ' digits: nachat 41 gives 42 and A00042/ followed by those digits; a number of 100000 or
        ' more leaves NumBT unchanged.
        If numbon < 10 Then
            NumBT = "A0000" & numbon & "/" & Mid(CStr(Year(Today)), 3, 2)
        End If

        If numbon >= 10 And numbon < 100 Then
            NumBT = "A000" & numbon & "/" & Mid(CStr(Year(Today)), 3, 2)
        End If
        If numbon >= 100 And numbon < 1000 Then
            NumBT = "A00" & numbon & "/" & Mid(CStr(Year(Today)), 3, 2)
        End If
        If numbon >= 1000 And numbon < 10000 Then
            NumBT = "A0" & numbon & "/" & Mid(CStr(Year(Today)), 3, 2)
        End If
        If numbon >= 10000 And numbon < 100000 Then
            NumBT = "A" & numbon & "/" & Mid(CStr(Year(Today)), 3, 2)
        End If

        ' FMenu.tmpA runs before tmpachat is read, and only when xnbre is 0.
        If xnbre = 0 Then FMenu.tmpA()

        sql = "select * from tmpachat"
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "tmpachat")
        dtt = dts.Tables("tmpachat")
        nb = dtt.Rows.Count
        ' The tmpachat row copies the operation codes, the establishment details held in shared
        ' variables and the form values; optional fields are set only when their box is filled, so
        ' an empty box leaves its column at the table default.
        dtr = dts.Tables("tmpAchat").NewRow
        dtr("Numborderau") = numbon
        dtr("Opération") = numbon
        dtr("Ordre") = xordre
        dtr("CodeD") = xcodeD
        dtr("NatDotation") = Mid(xcédant, 1, 50)
        dtr("Cédants") = Mid(xcode, 1, 3)
        dtr("Codecedant") = xcodeOP
        dtr("NatureMR") = xNatureMR
        dtr("Err") = False
        dtr("Utilisateur") = xutilis


        xident = CIdentifiant.Text
        If xident <> "" Then
            dtr("NatureDotation") = xident
        End If

        If TIdentifiant.Text <> "" Then
            dtr("Autorite") = TIdentifiant.Text
        End If
        If TNDDI.Text <> "" Then
            dtr("Lieu") = TNDDI.Text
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
        If ClientTextBox.Text <> "" Then
            dtr("Client") = ClientTextBox.Text
        End If
        If PièceTextBox.Text <> "" Then
            ' The piece number is cut to 12 characters here but stored in full in Achat.
            dtr("Pièce") = Mid(PièceTextBox.Text, 1, 12)
            dtr("NID") = xID
        End If
        xadresse = TAdresseC.Text
        If xadresse <> "" Then
            dtr("Adresse") = xadresse
        End If
        dtr("DateO") = DateValue(TDate.Text)
        dtr("NatureDevise") = NatureDeviseTextBox.Text
        dtr("Heure") = TDate.Text
        dtr("Pays") = TPays.Text
        dtr("Codepays") = xcodpays
        dtr("NumBT") = NumBT
        ' Val reads the leading number in each box, so text that does not start with a number
        ' gives 0.
        dtr("MontantAcheté") = Val(MontantAchetéTextBox.Text)
        dtr("CoursAppliqué") = Val(CoursAppliquéTextBox.Text)
        xcours1 = Val(CoursAppliquéTextBox.Text)
        dtr("ContreValDH") = Val(ContreValDHTextBox.Text)
        dts.Tables("tmpAchat").Rows.Add(dtr)
        ' The command builder derives the INSERT from dta's SELECT so that Update can write the
        ' new row.
        cmdb = New OleDb.OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpAchat")
        passG = False
        nb3 = nb3 + 1

        ' Pending edits in the bound devise data are committed before the Devise table is reloaded
        ' and changed below.
        Validate()
        DeviseBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(Me.ChangeGDataSet)


        ' When xnbre is not 0, only tmpachat receives the row, and the Else branch clears the
        ' amount and shows and enables Button2.
        If xnbre = 0 Then

            sql = "select * from Achat "
            dts1.Clear()
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Achat")
            dtt1 = dts1.Tables("Achat")
            nb = dtt1.Rows.Count
            dtr1 = dts1.Tables("Achat").NewRow
            dtr1("Numborderau") = numbon
            dtr1("Opération") = numbon
            dtr1("NumBT") = NumBT
            dtr1("CodeD") = xcodeD
            dtr1("Pays") = TPays.Text
            dtr1("Codepays") = xcodpays
            dtr1("Ordre") = xordre
            dtr1("DateO") = DateValue(TDate.Text)
            dtr1("NatureDevise") = NatureDeviseTextBox.Text
            dtr1("Heure") = TDate.Text
            dtr1("NatDotation") = Mid(xcédant, 1, 50)
            dtr1("Cédants") = Mid(xcode, 1, 3)
            dtr1("Codecedant") = xcodeOP
            dtr1("NatureMR") = xNatureMR
            If ClientTextBox.Text <> "" Then
                dtr1("Client") = ClientTextBox.Text
            End If
            If PièceTextBox.Text <> "" Then
                dtr1("Pièce") = PièceTextBox.Text
            End If
            If xident <> "" Then
                dtr1("NatureDotation") = xident
            End If

            If TIdentifiant.Text <> "" Then
                dtr1("Autorite") = TIdentifiant.Text
            End If
            If TNDDI.Text <> "" Then
                dtr1("Lieu") = TNDDI.Text
            End If
            dtr1("Utilisateur") = xutilis
            If xadresse <> "" Then
                dtr1("Adresse") = xadresse
            End If
            dtr1("MontantAcheté") = Val(MontantAchetéTextBox.Text)
            dtr1("CoursAppliqué") = Val(CoursAppliquéTextBox.Text)
            dtr1("ContreValDH") = Val(ContreValDHTextBox.Text)
            ' CaisseGen grows by the dirham counter-value of each purchase saved to Achat.
            CaisseGen = CaisseGen + Val(ContreValDHTextBox.Text)
            dts1.Tables("Achat").Rows.Add(dtr1)
            cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Achat")
            ' The grid is detached from its data source.
            AchatDataGridView.DataSource = ""
            AchatDataGridView.Refresh()
            AchatDataGridView.Refresh()
            AchatDataGridView.DataSource = Nothing
            AchatDataGridView.Refresh()
            Dim xxDate As DateTime
            Dim d1 As String
            xxDate = DateTime.Now

            d1 = Mid(CStr(xxDate.AddDays(-8)), 1, 10)
            sql = "select * from Achat where DateO>='" & d1 & "'"
            dts1.Clear()
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Achat")
            dtt1 = dts1.Tables("Achat")
            nb = dtt1.Rows.Count
            dts1.Clear()
            sql = "select * from Nbre"
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Nbre")
            dtt1 = dts1.Tables("Nbre")
            nb = dtt1.Rows(0).Item("nachat")
            ' Storing numbon in nachat makes the next save issue the following voucher number.
            dtt1.Rows(0).Item("nachat") = numbon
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
            For i2 As Object = 0 To nb2 - 1
                If dtt1.Rows(CInt(i2)).Item("Code") = xcodeD Then
                    ' For the bought currency, day purchases and cash both rise by the foreign
                    ' amount, and the client buying rate becomes the applied rate.
                    dtt1.Rows(CInt(i2)).Item("AchatJ") = dtt1.Rows(CInt(i2)).Item("AchatJ") + xmontantAch
                    dtt1.Rows(CInt(i2)).Item("Caisse") = dtt1.Rows(CInt(i2)).Item("Caisse") + xmontantAch
                    If dtt1.Rows(CInt(i2)).Item("AchatClientèle") <> xcours1 Then
                        dtt1.Rows(CInt(i2)).Item("AchatClientèle") = xcours1
                    End If

                    ' AchatInter is raised to the higher of its old value and the applied rate and
                    ' is never lowered: an old value of 10.2 with an applied rate of 10.5 becomes
                    ' 10.5.
                    If xcoursMoy < xcours1 Then
                        xcoursMoy = xcours1
                    End If
                    If xcoursMoy < dtt1.Rows(CInt(i2)).Item("AchatClientèle") Then xcoursMoy = dtt1.Rows(CInt(i2)).Item("AchatClientèle")
                    dtt1.Rows(CInt(i2)).Item("AchatInter") = xcoursMoy

                End If
                ' The DH row's cash drops by the counter-value paid out, balancing the currency
                ' received.
                If dtt1.Rows(CInt(i2)).Item("Code") = "DH" Then
                    dtt1.Rows(CInt(i2)).Item("Caisse") = dtt1.Rows(CInt(i2)).Item("Caisse") - Val(ContreValDHTextBox.Text)
                End If
            Next i2
            cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Devise")

            AchB22()
            xCIN = TIdentifiant.Text
            If xCIN <> "" Then
                trouve = False
                dts1.Clear()
                ' The client is looked up by trimmed CNI; if none is found, a new one is added
                ' with name, document, address and counter-value, otherwise only the first match's
                ' Passport is updated.
                sql = "select * from Client where Trim(CNI)=?"
                cmd1 = New OleDb.OleDbCommand(sql)
                cmd1.Parameters.AddWithValue("@CNI", Trim(CStr(xCIN)))
                dta1 = New OleDb.OleDbDataAdapter(cmd1)
                cmd1.Connection = cnx
                dta1.Fill(dts1, "Client")
                dtt1 = dts1.Tables("Client")
                nb2 = dtt1.Rows.Count
                If nb2 = 0 Then trouve = False
                If nb2 > 0 Then trouve = True
                If trouve = False Then
                    xnom = ClientTextBox.Text
                    dtr1 = dts1.Tables("client").NewRow
                    dtr1("Nom") = xnom
                    dtr1("CNI") = xCIN
                    dtr1("Passport") = PièceTextBox.Text
                    dtr1("Adresse") = xadresse
                    dtr1("Montant") = xcontrvalDH

                    dts1.Tables("client").Rows.Add(dtr1)
                    cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
                    dta1.Update(dts1, "client")
                Else
                    dtt1.Rows(0).Item("Passport") = PièceTextBox.Text
                    cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
                    dta1.Update(dts1, "client")
                End If
            End If
            ImpDrct = False
            ' defImp picks the print path. With 0, ImpDrct is set and defDord 1 to 4 chooses the
            ' form to open. With 2, Impach runs once, again when NbreB is 2 and again when CB2B is
            ' checked. With 1, Impach prints once with ImpDrct False. With 3 or 4, FIA23 is
            ' opened.
            If defImp = 0 Then
                ImpDrct = True
                If defDord = 1 Then FPA.Show()
                If defDord = 2 Then FPAP.Show()
                If defDord = 3 Then FPA1B.Show()
                If defDord = 4 Then FPAP1B.Show()

            End If

            If defImp = 2 Then
                FAchat.Impach()
                If NbreB = 2 Then FAchat.Impach()
                If CB2B.Checked Then
                    FAchat.Impach()
                End If
            End If

            If defImp = 1 Then
                ImpDrct = False
                FAchat.Impach()

            End If


            If defImp = 3 Then

                FIA23.Show()

            End If
            If defImp = 4 Then

                FIA23.Show()

            End If
            ' passG stays False from the tmpachat write until here, then initAch runs.
            passG = True
            initAch()
            chemin = Application.StartupPath & "\"

            ' fich11 points to BPA.pdf in the application's startup folder.
            fich11 = chemin & "BPA.pdf"

        Else
            MontantAchetéTextBox.Text = ""
            Button2.Visible = True
            Button2.Enabled = True
            Button1.Enabled = False
        End If


    End Sub


End Class
