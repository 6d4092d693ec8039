' Records a currency purchase from a client. Sav24 validates the form, checks the identifier
' against ListeNoire, then writes the operation through OLE DB on the shared connection cnx. In
' normal mode (xnbre 0) it stores a receipt row in tmpachat and in Achat, and advances the nachat
' counter in Nbre. It then adds the bought amount to the currency's stock, takes its dirham
' counter-value out of the DH cash rows, creates or updates the Client row and launches printing.
' In the other mode it only stores a tmpachat row flagged Err. The steps share state through
' form-level and module variables such as numbon, NumBT and totD, and through the dts and dts1
' datasets, which each step clears and refills in turn.
Imports System.Data.OleDb
Partial Public Class FAchat
    Inherits Form
#Region "SAV24"
    ''' <summary>
    ''' Exits with a message at the first failed check, before anything is written. Once the checks
    ''' pass, Button1 is disabled and is re-enabled only on the rate or Achat failures below.
    ''' </summary>
    Public Sub Sav24()
        Dim dtrq As DateTime
        Dim k As Integer
        Dim reponse As Integer
        Dim d0 As String
        Dim i As Object
        ' xnbre is tested here with the value it held on entry, before the radio buttons below set
        ' it: RB1 selects normal mode (0) and RB2 the erroneous-data mode (1).
        If xnbre = 0 Then FMenu.tmpA()
        Call Defaut()
        If RB1.Checked = True Then xnbre = 0

        If RB2.Checked = True Then xnbre = 1


        ' From here every runtime error is skipped and execution continues with the next
        ' statement, so failed queries and updates below do not stop the method. Only the Err
        ' check after the Achat insert reacts to an error.
        On Error Resume Next

        ' The three non-MR client types require a country; MR does not.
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

        If xmontantAch = 0 Then
            MsgBox("Remplir le Montant  !! ")
            Exit Sub
        End If

        xCIN = TIdentifiant.Text

        ' An identifier is required in normal mode when this counter-value reaches 100000 or when
        ' the running total totD, which grows with each saved purchase, is already above 100000.
        ' For example, xcontrvalDH 120000 with an empty TIdentifiant is refused.
        If (xcontrvalDH >= 100000 Or totD > 100000) And xnbre = 0 And xCIN = "" Then

            MsgBox("Corriger Pièce d'identité  !! ")
            Exit Sub
        End If

        ' The rounding checks use xordre as it stands on entry, since it is reloaded from devise
        ' only later. Order 7 needs a multiple of 10, so 125 is refused.
        If xordre = 7 Then

            If xmontantAch Mod 10 <> 0 Then
                rep = MsgBox("Corriger la somme !!", MsgBoxStyle.Exclamation, "Confirmation")
                Exit Sub
            End If

        End If

        ' Orders 6 and 8 need a multiple of 50, so 120 leaves 20 and is refused. Order 14 checks
        ' xsomme rather than the purchase amount against 1000, and orders 0, 2, 3, 4 and 11 need a
        ' multiple of 5.
        k = xmontantAch Mod 50

        If k <> 0 And (xordre = 6 Or xordre = 8) Then
            rep = MsgBox("Corriger la somme !!", MsgBoxStyle.Exclamation, "Confirmation")
            Exit Sub
        End If

        k = xsomme Mod 1000
        If k <> 0 And xordre = 14 Then
            rep = MsgBox("Corriger la somme !!", MsgBoxStyle.Exclamation, "Confirmation")
            Exit Sub
        End If
        k = xmontantAch Mod 5
        If k <> 0 And (xordre = 0 Or xordre = 2 Or xordre = 3 Or xordre = 4 Or xordre = 11) Then
            rep = MsgBox("Corriger la somme !!", MsgBoxStyle.Exclamation, "Confirmation")
            Exit Sub
        End If


        ' Only the stored CIN is upper-cased, while the typed identifier is passed as entered. Any
        ' matching row stops the save.
        sql = "select * from ListeNoire where UCase(CIN)= ?"
        dts1.Clear()

        cmd1 = New OleDbCommand(sql)
        cmd1.Parameters.AddWithValue("?", TIdentifiant.Text)

        dta1 = New OleDbDataAdapter(cmd1)

        cmd1.Connection = cnx

        dta1.Fill(dts1, "ListeNoire")
        dtt1 = dts1.Tables("ListeNoire")
        nb1 = dtt1.Rows.Count

        If nb1 > 0 Then
            MsgBox("Cette personne est dans la liste Noire !!!")
            Exit Sub
        End If
        ' Maps the selected client type to the stored codes: MR gets 160, 190, 210 or 195 from its
        ' sub-option, MRE gets 140, ER 145 and ENR 100. With no option checked, xcode, xcodeOP and
        ' xID keep their previous values.
        xNatureMR = "Autres"
        If RMR.Checked = True Then
            xcodeOP = "MR"
            xpays = ""
            If RRègle.Checked = True Then
                xcodeOP = "160"
                xNatureMR = "Réglement d'exportation"
            End If
            If RGain.Checked = True Then
                xcodeOP = "190"
                xNatureMR = "Gains"
            End If

            If RRCession.Checked = True Then
                xcodeOP = "210"

                xNatureMR = "Rétrocession"
            End If

            If RAutre.Checked = True Then
                xcodeOP = "195"

                xNatureMR = "Autres"
            End If
            xcode = "MR"
            xID = "CNI"
        End If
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
        ' Stays disabled after a successful save; it is re-enabled only on the rate and Achat
        ' failures below.
        Me.Button1.Enabled = False
        If xnbre = 0 Then

            sql = "select * from devise order by ordre"

            dts1.Clear()

            cmd1 = New OleDbCommand(sql)

            dta1 = New OleDbDataAdapter(cmd1)

            cmd1.Connection = cnx

            dta1.Fill(dts1, "devise")
            dtt1 = dts1.Tables("devise")
            nb1 = dtt1.Rows.Count
            xdevise = Me.NatureDeviseTextBox.Text

            ' Finds the row whose Devise equals the typed currency and loads its client and
            ' interbank buy rates, its code and its order. The DH row also supplies the two
            ' cashier balances. With no match, these variables keep their previous values.
            For i = 0 To nb1 - 1
                If dtt1.Rows(i).Item("Devise") = xdevise Then
                    xcours = dtt1.Rows(i).Item("AchatClientèle")
                    xcoursMoy = dtt1.Rows(i).Item("AchatInter")
                    xcodeD = dtt1.Rows(i).Item("Code")
                    xordre = dtt1.Rows(i).Item("Ordre")

                End If
                If dtt1.Rows(i).Item("Devise") = "DH" Then
                    CaisseU1 = dtt1.Rows(i).Item("Caisse1")
                    CaisseU2 = dtt1.Rows(i).Item("Caisse2")
                End If
            Next

            ' Rejects an applied rate above twice the client buy rate, e.g. 25 against 10.
            If (Val(CoursAppliquéTextBox.Text) > 2 * xcours) Then
                MsgBox("Corriger le cours !!")
                Me.Button1.Enabled = True
                Exit Sub
            End If

            sql = "select * from Nbre"
            cmd1 = New OleDbCommand(sql)

            dta1 = New OleDbDataAdapter(cmd1)

            cmd1.Connection = cnx
            dts1.Clear()

            dta1.Fill(dts1, "Nbre")
            dtt1 = dts1.Tables("Nbre")

            ' The next receipt number is read from the first Nbre row and incremented in memory
            ' only. It is written back after the Achat row is saved.
            numbon = dtt1.Rows(0).Item("nachat")
            numbon = numbon + 1
            dts1.Clear()

            ' The number is zero-padded to five digits, so 42 gives "A00042" followed by "/" and
            ' the last two digits of the current year. From 10000 up, the number is written
            ' without padding.
            If numbon < 10 Then
                NumBT = "A0000" & numbon & "/" & Mid(Year(Today), 3, 2)
            End If
            If numbon >= 10 And numbon < 100 Then
                NumBT = "A000" & numbon & "/" & Mid(Year(Today), 3, 2)
            End If
            If numbon >= 100 And numbon < 1000 Then
                NumBT = "A00" & numbon & "/" & Mid(Year(Today), 3, 2)
            End If
            If numbon >= 1000 And numbon < 10000 Then
                NumBT = "A0" & numbon & "/" & Mid(Year(Today), 3, 2)
            End If
            If numbon >= 10000 Then
                NumBT = "A" & numbon & "/" & Mid(Year(Today), 3, 2)
            End If


            sql = "select * from tmpachat"

            cmd = New OleDbCommand(sql)

            dta = New OleDbDataAdapter(cmd)

            cmd.Connection = cnx
            dts.Clear()

            dta.Fill(dts, "tmpachat")
            dtt = dts.Tables("tmpachat")
            nb = dtt.Rows.Count

            ' Builds the receipt row with Err False, the establishment details and the form
            ' fields. Text fields are cut with Mid to 50 characters, Cédants to 3 and Pièce to 12.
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
            If xident <> "" Then dtr.Item("NatureDotation") = Mid(xident, 1, 50)
            If (TIdentifiant.Text <> "") Then dtr.Item("Autorite") = Mid(TIdentifiant.Text, 1, 50)
            If (TNDDI.Text <> "") Then dtr.Item("Lieu") = TNDDI.Text
            If (ClientTextBox.Text <> "") Then dtr.Item("Client") = ClientTextBox.Text
            If (PièceTextBox.Text <> "") Then
                dtr.Item("Pièce") = Mid(PièceTextBox.Text, 1, 12)
                dtr.Item("NID") = xID
            End If

            xadresse = TAdresseC.Text

            If xadresse <> "" Then
                dtr.Item("Adresse") = xadresse
            End If

            ' DateO keeps only the date part of TDate, while Heure stores the full text.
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
            dtr.Item("MontantAcheté") = Val(MontantAchetéTextBox.Text)
            dtr.Item("CoursAppliqué") = Val(CoursAppliquéTextBox.Text)
            xcours1 = Val(CoursAppliquéTextBox.Text)
            dtr.Item("ContreValDH") = Val(ContreValDHTextBox.Text)

            dts.Tables("tmpAchat").Rows.Add(dtr)

            ' The command builder generates the insert that Update runs, from the select * query
            ' of this adapter.
            cmdb = New OleDbCommandBuilder(dta)

            dta.Update(dts, "tmpAchat")

            passG = False
            nb3 = nb3 + 1

            ' Pushes pending bound-control edits, then saves every changed table in
            ' ChangeGDataSet.
            Me.Validate()

            Me.DeviseBindingSource.EndEdit()

            Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)

            ' Cleared so that the Err check after the Achat insert reports only errors raised from
            ' here on. Errors skipped earlier do not block the save.
            Err.Clear()
            sql = "select * from Achat "
            dts1.Clear()

            cmd1 = New OleDbCommand(sql)

            dta1 = New OleDbDataAdapter(cmd1)

            cmd1.Connection = cnx

            dta1.Fill(dts1, "Achat")
            dtt1 = dts1.Tables("Achat")
            nb = dtt1.Rows.Count

            dtr1 = dts1.Tables("Achat").NewRow

            ' Mirrors the tmpachat row, but Pièce, NatureDotation and Autorite are stored
            ' untruncated and no establishment details are written.
            dtr1.Item("Numborderau") = numbon
            dtr1.Item("Opération") = numbon
            dtr1.Item("NumBT") = NumBT
            dtr1.Item("CodeD") = xcodeD
            dtr1.Item("Pays") = Me.TPays.Text
            dtr1.Item("Codepays") = xcodpays
            dtr1.Item("Ordre") = xordre
            dtr1.Item("DateO") = DateValue(TDate.Text)
            dtr1.Item("NatureDevise") = NatureDeviseTextBox.Text
            dtr1.Item("Heure") = TDate.Text
            dtr1.Item("NatDotation") = Mid(xcédant, 1, 50)
            dtr1.Item("Cédants") = Mid(xcode, 1, 3)
            dtr1.Item("Codecedant") = xcodeOP
            dtr1.Item("NatureMR") = xNatureMR
            If (ClientTextBox.Text <> "") Then dtr1.Item("Client") = ClientTextBox.Text
            If (PièceTextBox.Text <> "") Then dtr1.Item("Pièce") = PièceTextBox.Text
            If xident <> "" Then dtr1.Item("NatureDotation") = xident
            If (TIdentifiant.Text <> "") Then dtr1.Item("Autorite") = TIdentifiant.Text
            If (TNDDI.Text <> "") Then dtr1.Item("Lieu") = TNDDI.Text
            dtr1.Item("Utilisateur") = xutilis
            If xadresse <> "" Then
                dtr1.Item("Adresse") = xadresse
            End If
            dtr1.Item("MontantAcheté") = Val(MontantAchetéTextBox.Text)
            dtr1.Item("CoursAppliqué") = Val(CoursAppliquéTextBox.Text)
            dtr1.Item("ContreValDH") = Val(ContreValDHTextBox.Text)
            ' CaisseGen accumulates the dirham counter-value of each purchase saved in normal
            ' mode.
            CaisseGen = CaisseGen + Val(ContreValDHTextBox.Text)
            dts1.Tables("Achat").Rows.Add(dtr1)

            cmdb1 = New OleDbCommandBuilder(dta1)

            dta1.Update(dts1, "Achat")
            If Err.Number <> 0 Then
                MsgBox("Opération non enregistrée !!")
                Me.Button1.Enabled = True
                Exit Sub
            End If
            ' totD feeds the identifier threshold checked at the top of the next save.
            totD = totD + xcontrvalDH

            '--Actualisation
            Me.AchatDataGridView.DataSource = ""
            Me.AchatDataGridView.Refresh()

            Me.AchatDataGridView.Refresh()
            Me.AchatDataGridView.DataSource = Nothing
            Me.AchatDataGridView.Refresh()
            dtrq = Date.Now
            ' The date eight days back is turned into text and its first 10 characters kept, then
            ' inserted as a string into the Achat query.
            d0 = Mid(dtrq.AddDays(-8), 1, 10)
            sql = "select * from Achat where DateO>='" & d0 & "'"
            dts1.Clear()

            cmd1 = New OleDbCommand(sql)

            dta1 = New OleDbDataAdapter(cmd1)

            cmd1.Connection = cnx

            dta1.Fill(dts1, "Achat")
            dtt1 = dts1.Tables("Achat")
            nb = dtt1.Rows.Count

            '-- Modifier le compteur
            dts1.Clear()
            sql = "select * from Nbre"
            cmd1 = New OleDbCommand(sql)

            dta1 = New OleDbDataAdapter(cmd1)

            cmd1.Connection = cnx

            dta1.Fill(dts1, "Nbre")
            dtt1 = dts1.Tables("Nbre")
            ' Stores numbon as the new nachat value, so the next save produces numbon + 1.
            nb = dtt1.Rows(0).Item("nachat")
            dtt1.Rows(0).Item("nachat") = numbon
            cmdb1 = New OleDbCommandBuilder(dta1)

            dta1.Update(dts1, "Nbre")

            '-----Fin Compteur
            dts1.Clear()

            sql = "select * from Devise"
            cmd1 = New OleDbCommand(sql)

            dta1 = New OleDbDataAdapter(cmd1)

            cmd1.Connection = cnx

            dta1.Fill(dts1, "Devise")
            dtt1 = dts1.Tables("Devise")
            nb2 = dtt1.Rows.Count
            For i = 0 To nb2 - 1
                ' For the bought currency, the amount is added to the daily purchases and to its
                ' stock, and the client rate is set to the applied rate. AchatInter becomes the
                ' largest of its loaded value and the applied rate: stored 10.5 with applied 10.8
                ' gives 10.8, while applied 10.2 keeps 10.5.
                If dtt1.Rows(i).Item("Code") = xcodeD Then ' Achat Journalier 

                    dtt1.Rows(i).Item("AchatJ") = dtt1.Rows(i).Item("AchatJ") + xmontantAch
                    dtt1.Rows(i).Item("Caisse") = dtt1.Rows(i).Item("Caisse") + xmontantAch
                    ' Achat Clientèle
                    If dtt1.Rows(i).Item("AchatClientèle") <> xcours1 Then dtt1.Rows(i).Item("AchatClientèle") = xcours1
                    If xcoursMoy < xcours1 Then xcoursMoy = xcours1

                    If xcoursMoy < dtt1.Rows(i).Item("AchatClientèle") Then xcoursMoy = dtt1.Rows(i).Item("AchatClientèle")

                    dtt1.Rows(i).Item("AchatInter") = xcoursMoy

                End If

            Next
            '******************* Ajout Sav24-modif caisse

            For i = 0 To nb2 - 1
                ' The dirham counter-value is paid out, so it is subtracted from the DH cash. It
                ' is also subtracted from Caisse1 when the user is Caissier1, otherwise from
                ' Caisse2. For example, 100 units at 10.8 remove 1080. CaisseU1 and CaisseU2 are
                ' then refreshed from the new values.
                If dtt1.Rows(i).Item("Code") = "DH" Then
                    dtt1.Rows(i).Item("Caisse") = dtt1.Rows(i).Item("Caisse") - Val(ContreValDHTextBox.Text)
                    If xutilis = "Caissier1" Then
                        dtt1.Rows(i).Item("Caisse1") = dtt1.Rows(i).Item("Caisse1") - Val(ContreValDHTextBox.Text)
                    Else
                        dtt1.Rows(i).Item("Caisse2") = dtt1.Rows(i).Item("Caisse2") - Val(ContreValDHTextBox.Text)
                    End If
                    CaisseU1 = dtt1.Rows(i).Item("Caisse1")
                    CaisseU2 = dtt1.Rows(i).Item("Caisse2")
                End If

            Next

            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Devise")

            ' AchB22 runs after the Devise balances are saved and before the client record is
            ' touched.
            Call AchB22()
            xCIN = TIdentifiant.Text

            If xCIN <> "" Then

                trouve = False
                dts1.Clear()

                ' The client match ignores surrounding spaces. A new client starts with Montant
                ' set to this counter-value. For an existing client only Passport is rewritten,
                ' and only when PièceTextBox is filled.
                sql = "select * from Client where Trim(CNI)=?"

                cmd1 = New OleDbCommand(sql)
                cmd1.Parameters.AddWithValue("?", Trim(xCIN))

                dta1 = New OleDbDataAdapter(cmd1)

                cmd1.Connection = cnx

                dta1.Fill(dts1, "Client")
                dtt1 = dts1.Tables("Client")
                nb2 = dtt1.Rows.Count
                ' Any row whose trimmed CNI matches counts as an existing client; only the first
                ' is updated below.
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
                    cmdb1 = New OleDbCommandBuilder(dta1)
                    dta1.Update(dts1, "client")

                Else

                    If PièceTextBox.Text <> "" Then dtt1.Rows(0).Item("Passport") = PièceTextBox.Text
                    cmdb1 = New OleDbCommandBuilder(dta1)

                    dta1.Update(dts1, "client")

                End If

            End If


            'Fin Ajout client
            ImpDrct = False
            ' Appends a second tmpAchat row with no fields set, after the receipt row.
            dtr = dts.Tables("tmpAchat").NewRow

            dts.Tables("tmpAchat").Rows.Add(dtr)

            cmdb = New OleDbCommandBuilder(dta)

            dta.Update(dts, "tmpAchat")
            ' reponse is fixed at 1, so the printing choice depends only on defImp and defDord.
            reponse = 1
            If reponse = 1 Then

                ' defImp selects the output. 5 opens FPA24. 0, 3 and 4 open the form chosen by
                ' defDord (1 FPA, 2 FPAP, 3 FPA1B, 4 FPAP1B), with ImpDrct True only for 0. 2
                ' calls Impach once. 1 calls it once, again when NbreB is 2 and again when CB2B is
                ' checked, so up to three times.
                If defImp = 5 Then
                    FPA24.Show()
                End If
                If defImp = 0 Then
                    ImpDrct = True
                    If defDord = 1 Then FPA.Show()
                    If defDord = 2 Then FPAP.Show()
                    If defDord = 3 Then FPA1B.Show()
                    If defDord = 4 Then FPAP1B.Show()
                End If
                If defImp = 2 Then
                    Impach()
                End If
                If defImp = 1 Then
                    ImpDrct = False
                    Impach()
                    If NbreB = 2 Then Impach()
                    If CB2B.Checked = True Then Impach()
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
            ' passG returns to True, having been False since the tmpachat insert, then initAch
            ' runs.
            passG = True
            initAch()

        Else  ''' donnée erronée nbre

            ' Erroneous-data mode writes only a tmpachat row flagged Err True, reusing numbon and
            ' NumBT as they stand. Achat, the Nbre counter, the Devise balances and Client are not
            ' touched, and NatureDotation and Autorite are stored untruncated.
            sql = "select * from tmpachat"

            cmd = New OleDbCommand(sql)

            dta = New OleDbDataAdapter(cmd)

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
            If xident <> "" Then dtr.Item("NatureDotation") = xident
            If (TIdentifiant.Text <> "") Then dtr.Item("Autorite") = TIdentifiant.Text
            If (TNDDI.Text <> "") Then dtr.Item("Lieu") = TNDDI.Text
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
            If (ClientTextBox.Text <> "") Then dtr.Item("Client") = ClientTextBox.Text
            If (PièceTextBox.Text <> "") Then
                dtr.Item("Pièce") = Mid(PièceTextBox.Text, 1, 12)
                dtr.Item("NID") = xID
            End If
            xadresse = TAdresseC.Text

            If xadresse <> "" Then
                dtr.Item("Adresse") = xadresse
            End If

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

            cmdb = New OleDbCommandBuilder(dta)

            dta.Update(dts, "tmpAchat")

            passG = False

            nb3 = nb3 + 1

            Me.Validate()

            Me.DeviseBindingSource.EndEdit()

            Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)
            ' Clears the amount and shows Button2, while Button1 stays disabled.
            MontantAchetéTextBox.Text = ""
            Button2.Visible = True
            Button2.Enabled = True
            Me.Button1.Enabled = False
        End If

    End Sub
#End Region
End Class
