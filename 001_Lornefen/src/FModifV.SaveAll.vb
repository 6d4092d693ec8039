' Provides the handlers of a form that reworks a stored slip identified by numbon, sharing
' module-level variables (sql, cnx, the dts/dts1/dts2 datasets and their adapters) that each
' handler reloads before use. Radio buttons, check boxes and text boxes fill shared values:
' country code, currency rates and order, category codes, ID type and flags. Button2 then uses
' them to back up the slip's Vente rows into venteErr, delete them and write one replacement row,
' and afterwards copies Caisse and VenteJ from Tmpdevise into Devise. Button3 copies a chosen
' slip's Vente rows, with establishment details, into tmpvente before showing FPV.
' NatureDeviseTextBox must have resolved a currency before Button2 runs, because Button2 reads
' xordre.
Imports System.Data.OleDb

Partial Public Class FModifV
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the TPass text used as a passport prefix filter in TPass_TextChanged.
    ''' </summary>
    Private xpass As Object
    ''' <summary>
    ''' xdot and xadresseC receive the Mdot and Caisse columns of the first client that matches the
    ''' passport prefix.
    ''' </summary>
    Private xdot As Object
    Private xadresseC As Object

    Private Sub CPays_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CPays.SelectedIndexChanged
        ' Copying the selection into TPays raises TPays_TextChanged, which resolves the country
        ' code.
        TPays.Text = CPays.Text
    End Sub

    Private Sub TPays_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TPays.TextChanged
        Dim i As Object
        ' Empty text skips the lookup, so xcodpays keeps whatever value it already had.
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
            ' Linear scan of Pays; the first row whose pays equals the text exactly sets xcodpays,
            ' and if none matches the previous code is kept.
            For i = 0 To nb1 - 1
                If dtt1.Rows(i).Item("pays") = xpays Then
                    xcodpays = dtt1.Rows(i).Item("code")
                    Exit For
                End If
            Next
        End If
    End Sub

    Private Sub RMRE_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RMRE.CheckedChanged
        ' Each category handler sets a dotation label, a cedant tag and a category code (302 here)
        ' and enables only the purpose options allowed for that category; this one leaves xCND
        ' unchanged.
        If RMRE.Checked Then
            xdotation = "Dotation touristique"
            xcedant = "MRE"
            Gpays.Visible = True
            xcodDot = 302
            RDotT.Enabled = True
            RMission.Enabled = False
            RDepartS.Enabled = False
            REmigre.Enabled = False
        End If
    End Sub

    Private Sub RER_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RER.CheckedChanged
        If RER.Checked Then
            ' The dotation label is taken from RMR's caption rather than from a literal string.
            xdotation = RMR.Text
            Gpays.Visible = True
            xcedant = "ER"
            xcodDot = 303
            RDotT.Enabled = True
            RMission.Enabled = True
            RDepartS.Enabled = False
            REmigre.Enabled = False
        End If
    End Sub

    Private Sub RENR_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RENR.CheckedChanged
        If RENR.Checked Then
            xdotation = "Rachat"
            Gpays.Visible = True
            xcedant = "ENR"
            ' Code 405 with every purpose option disabled.
            xcodDot = 405
            RDotT.Enabled = False
            RMission.Enabled = False
            RDepartS.Enabled = False
            REmigre.Enabled = False
        End If
    End Sub

    Private Sub RMR_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RMR.CheckedChanged
        ' Only this category hides the country group, enables all four purpose options and resets
        ' xCND to 1.
        If RMR.Checked Then
            xdotation = "Dotation touristique"
            Gpays.Visible = False
            xcedant = "MR"
            xcodDot = 301
            xCND = 1
            RDotT.Enabled = True
            RMission.Enabled = True
            RDepartS.Enabled = True
            REmigre.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Replaces slip numbon in a fixed order: copy its Vente rows to venteErr, delete them, insert
    ''' one new row, sync Devise counters from Tmpdevise, then save the bound ChangeGDataSet.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i, j As Integer
        Dim heuredat As Object

        sql = "select * from Vente where NumBorderau=" & numbon & ""
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Vente")
        dtt1 = dts1.Tables("Vente")
        nb = dtt1.Rows.Count
        ' NumBT comes from the first existing row; with no rows it keeps its earlier value.
        If nb > 0 Then
            NumBT = dtt1.Rows(0).Item("NumBT")
        End If

        sql = "select * from venteErr"
        dts2.Clear()
        cmd2 = New OleDbCommand(sql)
        dta2 = New OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx
        dta2.Fill(dts2, "venteErr")
        dtt2 = dts2.Tables("venteErr")

        For i = 0 To dtt1.Rows.Count - 1
            dtr = dts2.Tables("venteErr").NewRow()
            'Remplir le nouvel enregistrement par les valeurs a ajouter
            For j = 1 To 38
                ' Columns 1 to 38 are copied by position, so venteErr must list its columns in the
                ' same order as Vente; column 0 is not copied.
                dtr(j) = dtt1.Rows(i).Item(j)
            Next j
            dts2.Tables("venteErr").Rows.Add(dtr)
        Next i
        ' The command builder derives the INSERT from the venteErr select, and Update writes every
        ' added row.
        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "venteErr")


        sql = "select * from Tmpvente"
        ' Tmpvente replaces venteErr in dts2 and supplies the non-amount fields of the new row.
        dts2.Clear()
        cmd2 = New OleDbCommand(sql)
        dta2 = New OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx
        dta2.Fill(dts2, "Tmpvente")
        dtt2 = dts2.Tables("Tmpvente")


        sql = "select * from Vente where NumBorderau=" & numbon & ""
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Vente")
        dtt1 = dts1.Tables("Vente")
        nb = dtt1.Rows.Count
        ' Reading row 0 needs at least one Vente row for numbon; with none this line throws.
        heuredat = dtt1.Rows(0).Item("Heure")
        xutilis = dtt1.Rows(0).Item("Utilisateur")

        For i = 0 To nb - 1
            ' Rows are only marked deleted, so the Update below issues one DELETE per row.
            dtt1.Rows(i).Delete()
        Next
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Vente")

        ' One Vente row is added; the amounts come from the text boxes
        ' and the other fields from Tmpvente row 0.
        For i = 0 To Math.Min(0, dtt2.Rows.Count - 1)
            dtr = dts1.Tables("Vente").NewRow()

            dtr("Ordre") = xordre
            dtr("CodeD") = xcode
            ' Val reads leading digits with a period as decimal point and stops at other
            ' characters, so "12,5" gives 12 and non-numeric text gives 0.
            dtr("MontantVendu") = Val(MontantVenduTextBox.Text)
            dtr("MontantAcheté") = Val(MontantVenduTextBox.Text)
            dtr("ContreValDH") = Val(ContreValDHTextBox.Text)
            dtr("CoursAppliqué") = Val(CoursAppliquéTextBox.Text)
            dtr("CoursA") = dtt2.Rows(0).Item("CoursA")
            dtr("Mineur") = dtt2.Rows(0).Item("Mineur")
            ' Numborderau and Opération both take numbon, keeping the new row under the same slip
            ' number.
            dtr("Numborderau") = numbon
            dtr("Opération") = numbon
            dtr("Client") = dtt2.Rows(0).Item("Client")
            dtr("NatureDevise") = NatureDeviseTextBox.Text
            dtr("Pièce") = dtt2.Rows(0).Item("Pièce")
            dtr("CNI") = dtt2.Rows(0).Item("CNI")
            dtr("NatDotation") = dtt2.Rows(0).Item("NatDotation")
            dtr("Cédants") = dtt2.Rows(0).Item("Cédants")
            dtr("Err") = False
            dtr("Utilisateur") = dtt2.Rows(0).Item("Utilisateur")
            dtr("NatureDotation") = dtt2.Rows(0).Item("NatureDotation")
            dtr("Autorite") = dtt2.Rows(0).Item("Autorite")
            dtr("Lieu") = dtt2.Rows(0).Item("Lieu")
            dtr("Pièce") = dtt2.Rows(0).Item("Pièce")
            dtr("NID") = dtt2.Rows(0).Item("NID")
            dtr("RAN") = dtt2.Rows(0).Item("RAN")
            dtr("RAD") = dtt2.Rows(0).Item("RAD")
            dtr("NR") = dtt2.Rows(0).Item("NR")
            dtr("Rachat") = dtt2.Rows(0).Item("Rachat")
            dtr("Adresse") = dtt2.Rows(0).Item("Adresse")
            dtr("DateO") = dtt2.Rows(0).Item("DateO")
            dtr("Heure") = dtt2.Rows(0).Item("Heure")
            dtr("Pays") = dtt2.Rows(0).Item("Pays")
            dtr("Codepays") = dtt2.Rows(0).Item("Codepays")
            dtr("NumBT") = dtt2.Rows(0).Item("NumBT")
            dtr("CND") = dtt2.Rows(0).Item("CND")
            dtr("Pièce") = dtt2.Rows(0).Item("Pièce")
            dtr("CoursA") = dtt2.Rows(0).Item("CoursA")
            dtr("Mineur") = dtt2.Rows(0).Item("Mineur")
            dtr("CNI") = dtt2.Rows(0).Item("CNI")
            ' This assignment replaces the CodeD set from xcode earlier in the row.
            dtr("CodeD") = dtt2.Rows(0).Item("CodeD")
            dtr("CodeDot") = dtt2.Rows(0).Item("CodeDot")

            dts1.Tables("Vente").Rows.Add(dtr)
        Next
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Vente")

        ' Tmpdevise and Devise are both ordered by Ordre and paired by index, so row i of one must
        ' correspond to row i of the other and Devise needs at least n1 rows.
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
        For i = 0 To n1 - 1
            dtt1.Rows(i).Item("Caisse") = dtt.Rows(i).Item("Caisse")
            dtt1.Rows(i).Item("VenteJ") = dtt.Rows(i).Item("VenteJ")
        Next
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Devise")

        ' Validate commits pending control edits and EndEdit closes the current binding row before
        ' UpdateAll saves ChangeGDataSet.
        Me.Validate()
        Me.DeviseBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)
        ImpDrct = True
        FPV.Show()
        Hide()
        FModif.Hide()
        FMenu.Show()
        passG = True

    End Sub

    Private Sub RB2_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB2.CheckedChanged
        ' RB2 gives xnbre 1, RB1 gives 0.
        If RB2.Checked Then xnbre = 1
    End Sub

    Private Sub RB1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB1.CheckedChanged
        If RB1.Checked Then xnbre = 0
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim i As Integer
        Dim k As Integer

        xnbre1 = 0
        ' Cancel or non-numeric input gives 0, and the guard below then does nothing.
        xnbre1 = Val(InputBox("Donnez le N° de Bordereau: ", "Impression"))
        If xnbre1 > 0 Then
            FMenu.TmpV()
            sql = "select * from vente where NumBorderau=" & xnbre1 & ""
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "vente")
            dtt1 = dts1.Tables("vente")
            nb = dtt1.Rows.Count
            For i = 0 To nb - 1
                'Lancer la création d’un nouvel enregistrement
                dtr = dts.Tables("tmpvente").NewRow()
                'Remplir le nouvel enregistrement par les valeurs a ajouter
                For k = 1 To 38
                    dtr(k) = dtt1.Rows(i).Item(k)
                Next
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
                'Ajouter l’enregistrement dans la table temporaire tmpvente
                dts.Tables("tmpvente").Rows.Add(dtr)
            Next

            ' One blank row is appended after the copied rows and saved with them.
            dtr = dts.Tables("tmpvente").NewRow()
            dts.Tables("tmpvente").Rows.Add(dtr)

            ' dta must be the adapter whose select loaded tmpvente into dts, because the builder
            ' derives its INSERT from that select.
            cmdb = New OleDbCommandBuilder(dta)
            dta.Update(dts, "tmpvente")

            FPV.Show()
        End If
    End Sub

    Private Sub NatureDeviseTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NatureDeviseTextBox.TextChanged
        ' Each text change reloads Devise and looks for an exact Devise name match; on no match
        ' the previous rates, code, order and caisse stay and are displayed again.
        sql = "select * from devise order by ordre"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "devise")
        dtt1 = dts1.Tables("devise")
        Dim i As Integer
        nb1 = dtt1.Rows.Count
        xdevise = NatureDeviseTextBox.Text
        For i = 0 To nb1 - 1
            If dtt1.Rows(i).Item("Devise") = xdevise Then
                xcours = dtt1.Rows(i).Item("VenteClientèle")
                xcoursA = dtt1.Rows(i).Item("AchatClientèle")
                xcodeD = dtt1.Rows(i).Item("Code")
                xordre = dtt1.Rows(i).Item("Ordre")
                xcaisse = dtt1.Rows(i).Item("Caisse")
                Exit For
            End If
        Next
        ' Shows the selling rate and the current caisse amount for the resolved currency.
        CoursAppliquéTextBox.Text = xcours
        TReste.Text = xcaisse
    End Sub

    Private Sub tmpventeDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Hide()
        FMenu.Show()

    End Sub

    Private Sub RPass_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RPass.CheckedChanged
        ' xnid records the ID type as "PASS", "CNI" or "CIM" from whichever radio button is
        ' checked.
        If RPass.Checked Then xnid = "PASS"
    End Sub

    Private Sub RCNI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RCNI.CheckedChanged
        If RCNI.Checked Then xnid = "CNI"
    End Sub

    Private Sub RCIM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RCIM.CheckedChanged
        If RCIM.Checked Then xnid = "CIM"
    End Sub

    Private Sub CRachat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRachat.CheckedChanged
        ' xrachat and xmineur hold "O" when their box is checked and "N" otherwise.
        If CRachat.Checked Then
            xrachat = "O"
        Else
            xrachat = "N"
        End If
    End Sub

    Private Sub CMineur_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMineur.CheckedChanged
        If CMineur.Checked Then
            xmineur = "O"
        Else
            xmineur = "N"
        End If
    End Sub

    Private Sub RDotT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RDotT.CheckedChanged
        ' CheckedChanged fires on both checking and unchecking, and xCND is set to 1 either way.
        xCND = 1
    End Sub

    Private Sub REmigre_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REmigre.CheckedChanged
        ' Also runs when REmigre becomes unchecked, setting the same values in that case.
        xdotation = "Emigration"
        xCND = 4
    End Sub

    Private Sub TPass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TPass.KeyDown
        ' With CPassE unchecked, key codes 48 to 57 (main-row digits) are blocked while the text
        ' has at most one character, and any other key is blocked once it has more than one;
        ' Backspace is always allowed. Example: with "" typing 5 is blocked; with "AB" typing C is
        ' blocked and 7 is allowed. Keypad digits have other codes and count as non-digits.
        If CPassE.Checked = False Then
            If e.KeyCode >= 48 And e.KeyCode <= 57 And Len(TPass.Text) <= 1 Then e.SuppressKeyPress = True
            If (e.KeyCode < 48 Or e.KeyCode > 57) And Len(TPass.Text) > 1 Then e.SuppressKeyPress = True
            If e.KeyCode = Keys.Back Then e.SuppressKeyPress = False
        End If
    End Sub

    Private Sub TPass_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TPass.KeyPress

    End Sub

    Private Sub TPass_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TPass.TextChanged
        ' A failed query is reported; other errors are ignored, so a bad value may leave the list
        ' partly filled with no message.
        On Error Resume Next
        Dim i As Object
        sql = "select * from Client "
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "client")
        If Err.Number <> 0 Then
            MsgBox(Err.Description)
            Exit Sub
        End If
        dtt1 = dts1.Tables("client")
        nb1 = dtt1.Rows.Count
        xpass = TPass.Text
        ListClient.Items.Clear()
        For i = 0 To nb1 - 1
            ' Mid compares the first Len(xpass) characters of Passport, so "AB12" matches
            ' "AB123456"; empty text compares "" with "" and matches the first client.
            If Mid(dtt1.Rows(i).Item("Passport").ToString(), 1, Len(xpass)) = xpass Then
                xCIN = dtt1.Rows(i).Item("CNI")
                xnom = dtt1.Rows(i).Item("nom")
                xdot = dtt1.Rows(i).Item("Mdot")
                xadresseC = dtt1.Rows(i).Item("Caisse")
                ListClient.Items.Add(dtt1.Rows(i).Item("Passport"))
                ' Stopping at the first match leaves at most one entry in ListClient.
                Exit For

            End If
        Next i
    End Sub

End Class
