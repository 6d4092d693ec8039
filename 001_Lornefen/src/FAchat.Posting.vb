' Saves a row to Achat from the form fields and shared variables, stores numbon in Nbre, and
' adjusts balances in Devise. Then, when an identifier is entered, it either adds a new Client row
' or writes a tmpachat row and saves the form's bound dataset. Every block reuses the shared
' command, adapter and dataset objects: it clears the dataset, rebuilds the adapter and fills it,
' then builds a command builder on that same adapter before Update. tmpA empties tmpachat, and the
' event handlers keep the country code and the identity-document type in step with the controls.
Imports System.Data.OleDb
Partial Public Class FAchat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters: the Achat insert, Nbre and Devise updates all run before the Client lookup,
    ''' and dtt1 ends up pointing at the Client table that the final Passport update relies on.
    ''' </summary>
    Sub UnB()
        ' The whole table is loaded so NewRow gets Achat's schema and the command builder can
        ' derive the INSERT from this select.
        sql = "select * from Achat "
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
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
        ' DateValue throws if TDate.Text is not a date, which aborts the save before any row is
        ' written; Heure keeps the full text.
        dtr1.Item("DateO") = DateValue(Me.TDate.Text)
        dtr1.Item("NatureDevise") = NatureDeviseTextBox.Text
        dtr1.Item("Heure") = TDate.Text
        ' Mid caps the text at 50 characters (Cédants below at 3); shorter strings pass through
        ' unchanged.
        dtr1.Item("NatDotation") = Mid(xcédant, 1, 50)
        dtr1.Item("Cédants") = Mid(xcode, 1, 3)
        dtr1.Item("Codecedant") = xcodeOP
        dtr1.Item("NatureMR") = xNatureMR
        ' Optional columns are only set when their source is non-empty, so they otherwise stay
        ' DBNull.
        If ClientTextBox.Text <> "" Then dtr1.Item("Client") = ClientTextBox.Text
        If PièceTextBox.Text <> "" Then dtr1.Item("Pièce") = PièceTextBox.Text
        If Me.xident <> "" Then dtr1.Item("NatureDotation") = xident
        If Me.TIdentifiant.Text <> "" Then dtr1.Item("Autorite") = TIdentifiant.Text
        If TNDDI.Text <> "" Then dtr1.Item("Lieu") = TNDDI.Text
        dtr1.Item("Utilisateur") = xutilis
        If xadresse <> "" Then dtr1.Item("Adresse") = xadresse
        ' Val reads the leading number with a period as decimal separator and yields 0 for
        ' non-numeric text, e.g. "12.5abc" gives 12.5.
        dtr1.Item("MontantAcheté") = Val(Me.MontantAchetéTextBox.Text)
        dtr1.Item("CoursAppliqué") = Val(Me.CoursAppliquéTextBox.Text)
        dtr1.Item("ContreValDH") = Val(Me.ContreValDHTextBox.Text)
        ' CaisseGen is a running in-memory total that grows with each saved row.
        CaisseGen = CaisseGen + Val(Me.ContreValDHTextBox.Text)
        dts1.Tables("Achat").Rows.Add(dtr1)
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Achat")
        AchatDataGridView.DataSource = ""
        AchatDataGridView.Refresh()
        AchatDataGridView.Refresh()
        AchatDataGridView.DataSource = Nothing
        AchatDataGridView.Refresh()
        Dim Dat0 As String
        Dim d1 As Date
        d1 = Date.Now
        ' Converting the Date to text uses the current culture, and Mid keeps its first 10
        ' characters as the date part.
        Dat0 = Mid(d1.AddDays(-8), 1, 10)
        sql = "select * from Achat where DateO>='" & Dat0 & "'"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        nb = dtt1.Rows.Count
        dts1.Clear()
        sql = "select * from Nbre"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Nbre")
        dtt1 = dts1.Tables("Nbre")
        ' Rows(0) requires Nbre to hold at least one row; the builder can only generate the UPDATE
        ' if the select returns a key column.
        nb = dtt1.Rows(0).Item("nachat")
        dtt1.Rows(0).Item("nachat") = numbon
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Nbre")

        dts1.Clear()
        sql = "select * from Devise"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")
        nb2 = dtt1.Rows.Count

        ' For the row whose Code equals xcodeD, the bought amount xmontantAch is added to both the
        ' daily total and the cash balance.
        For i As Object = 0 To nb2 - 1
            If dtt1.Rows(i).Item("Code") = xcodeD Then
                dtt1.Rows(i).Item("AchatJ") = dtt1.Rows(i).Item("AchatJ") + xmontantAch
                dtt1.Rows(i).Item("Caisse") = dtt1.Rows(i).Item("Caisse") + xmontantAch
                ' xcours1 here still holds whatever it had before this call; it is only reassigned
                ' later in the tmpachat step.
                If dtt1.Rows(i).Item("AchatClientèle") <> xcours1 Then dtt1.Rows(i).Item("AchatClientèle") = xcours1
                ' xcoursMoy only ever rises: with xcoursMoy 10.2 and xcours1 10.5, AchatInter
                ' becomes 10.5; with xcoursMoy 10.8 it stays 10.8. Because AchatClientèle was just
                ' set to xcours1, the next test changes nothing further.
                If xcoursMoy < xcours1 Then xcoursMoy = xcours1
                If xcoursMoy < dtt1.Rows(i).Item("AchatClientèle") Then xcoursMoy = dtt1.Rows(i).Item("AchatClientèle")
                dtt1.Rows(i).Item("AchatInter") = xcoursMoy
            End If
        Next
        ' The DH row pays out the counter-value: e.g. Caisse 5000 and ContreValDH 1050 give 3950,
        ' and the same amount comes off Caisse1 for user "Caissier1" or Caisse2 for anyone else.
        For i As Object = 0 To nb2 - 1
            If dtt1.Rows(i).Item("Code") = "DH" Then
                dtt1.Rows(i).Item("Caisse") = dtt1.Rows(i).Item("Caisse") - Val(Me.ContreValDHTextBox.Text)
                If xutilis = "Caissier1" Then
                    dtt1.Rows(i).Item("Caisse1") = dtt1.Rows(i).Item("Caisse1") - Val(Me.ContreValDHTextBox.Text)
                Else
                    dtt1.Rows(i).Item("Caisse2") = dtt1.Rows(i).Item("Caisse2") - Val(Me.ContreValDHTextBox.Text)
                End If
                CaisseU1 = dtt1.Rows(i).Item("Caisse1")
                CaisseU2 = dtt1.Rows(i).Item("Caisse2")
            End If
        Next
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Devise")
        AchB22()
        xCIN = TIdentifiant.Text
        ' The client step runs only when an identifier is entered.
        If xCIN <> "" Then
            trouve = False
            dts1.Clear()
            ' OleDb parameters are positional, so the "@CNI" name is ignored and the single value
            ' fills the ?; both sides are trimmed.
            sql = "select * from Client where Trim(CNI)=?"
            cmd1 = New OleDbCommand(sql)
            cmd1.Parameters.AddWithValue("@CNI", Trim(xCIN))
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Client")
            dtt1 = dts1.Tables("Client")
            nb2 = dtt1.Rows.Count
            If nb2 = 0 Then
                trouve = False
            End If
            If nb2 > 0 Then trouve = True
            If trouve = False Then
                xnom = ClientTextBox.Text
                ' "client" finds the "Client" table because DataSet table lookup ignores case when
                ' only one table matches.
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
                ' les tmp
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
                dtr.Item("Err") = False
                dtr.Item("Utilisateur") = xutilis
                xident = Me.CIdentifiant.Text
                If xident <> "" Then dtr.Item("NatureDotation") = xident
                If Me.TIdentifiant.Text <> "" Then dtr.Item("Autorite") = TIdentifiant.Text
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
                ' In a single-line If, both colon-separated assignments depend on the condition;
                ' Pièce is cut to 12 characters.
                If PièceTextBox.Text <> "" Then dtr.Item("Pièce") = Mid(PièceTextBox.Text, 1, 12) : dtr.Item("NID") = xID

                ' xadresse is refreshed from TAdresseC here, so the earlier Achat row used its
                ' previous value.
                xadresse = TAdresseC.Text
                If xadresse <> "" Then dtr.Item("Adresse") = xadresse
                dtr.Item("DateO") = DateValue(Me.TDate.Text)
                dtr.Item("NatureDevise") = NatureDeviseTextBox.Text
                dtr.Item("Heure") = TDate.Text
                dtr.Item("Pays") = TPays.Text
                dtr.Item("Codepays") = xcodpays
                dtr.Item("NumBT") = NumBT

                dtr.Item("MontantAcheté") = Val(Me.MontantAchetéTextBox.Text)
                dtr.Item("CoursAppliqué") = Val(Me.CoursAppliquéTextBox.Text)
                xcours1 = Val(CoursAppliquéTextBox.Text)
                dtr.Item("ContreValDH") = Val(Me.ContreValDHTextBox.Text)
                dts.Tables("tmpAchat").Rows.Add(dtr)
                cmdb = New OleDbCommandBuilder(dta)
                dta.Update(dts, "tmpAchat")
                passG = False
                nb3 = nb3 + 1
                ' Validate commits pending control edits and EndEdit closes the current Devise
                ' edit so UpdateAll saves the bound dataset's changes.
                Me.Validate()
                Me.DeviseBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)
                ' The first matching client row gets the current passport number, saved through
                ' the adapter still bound to the Client query.
                If PièceTextBox.Text <> "" Then dtt1.Rows(0).Item("Passport") = PièceTextBox.Text
                cmdb1 = New OleDbCommandBuilder(dta1)
                dta1.Update(dts1, "client")

            End If
        End If

    End Sub

    ''' <summary>
    ''' Each row is marked deleted and one Update sends all the DELETEs; a forward loop works
    ''' because Delete on a loaded row only marks it, leaving indices intact.
    ''' </summary>
    Sub tmpA()
        sql = "select * from tmpachat"
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "tmpachat")
        dtt = dts.Tables("tmpachat")
        nb = dtt.Rows.Count
        ' From here on any error stops the clearing and is reported, since tmpachat may then stay
        ' partly or fully unemptied.
        On Error GoTo ErrTmpA
        ' With an empty table nothing is sent to the database.
        If nb > 0 Then
            For i As Object = 0 To nb - 1
                dts.Tables("tmpachat").Rows(i).Delete()
            Next
            cmdb = New OleDbCommandBuilder(dta)
            dta.Update(dts, "tmpachat")
        End If
        Exit Sub
ErrTmpA:
        MsgBox("Le vidage de tmpachat a échoué : " & Err.Description)
    End Sub
    Sub AchB22()
    End Sub

    Private Sub CPays_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CPays.SelectedIndexChanged
        TPays.Text = CPays.Text
    End Sub

    ''' <summary>
    ''' Runs both on typing and when CPays copies its selection here; the code is found by an exact,
    ''' case-sensitive name match, and if none matches xcodpays keeps its previous value.
    ''' </summary>
    Private Sub TPays_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TPays.TextChanged
        If TPays.Text <> "" Then
            xpays = TPays.Text
            sql = "select * from Pays order by pays"
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Pays")
            dtt1 = dts1.Tables("Pays")
            nb1 = dtt1.Rows.Count
            For i As Object = 0 To nb1 - 1
                If dtt1.Rows(i).Item("pays") = xpays Then
                    xcodpays = dtt1.Rows(i).Item("code")
                    Exit For
                End If
            Next
            ' The lookup data is dropped so the shared dataset starts empty for the next query.
            dtt1.Clear()
            dts1.Clear()
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when a button is unchecked, so each handler acts only on the newly
    ''' checked one.
    ''' </summary>
    Private Sub RMRE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RMRE.CheckedChanged
        If RMRE.Checked Then
            Gpays.Visible = True
            GroupBox3.Visible = False
            xpiece = "CNI"
        End If
    End Sub

    Private Sub RER_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RER.CheckedChanged
        If RER.Checked Then
            Gpays.Visible = True
            xpiece = "CIM"
            GroupBox3.Visible = False
        End If
    End Sub

    Private Sub RENR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RENR.CheckedChanged
        If RENR.Checked Then
            Gpays.Visible = True
            GroupBox3.Visible = False
            xpiece = "PASS"
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other three options, this one hides Gpays and shows GroupBox3.
    ''' </summary>
    Private Sub RMR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RMR.CheckedChanged
        If RMR.Checked Then
            Gpays.Visible = False
            GroupBox3.Visible = True
            xpiece = "CNI"
        End If
    End Sub
End Class
