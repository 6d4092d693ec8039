' Records bank sales of a foreign currency, called cessions. As the amount and rate are typed, the
' form checks the amount against the available stock (xcaisse) and shows the counter-value in
' local money. In single-currency mode (RB1), Button1 does four things at once: it writes the line
' to tmpBanque and Banque, adjusts that currency's Devise row and the DH till, and stores the slip
' number in Nbre. In multiple-currency mode (RB2), Button1 only stages lines in tmpBanque, and
' Button2 later copies them all into Banque and adjusts Devise. Button4 deletes a posted line and
' reverses its Devise effects, while Button3 and Button6 filter and reload the grid. Handlers
' share module-level variables (xcaisse, xordre, xcodeD, xcodebnk, NumBnk) and reuse adapter and
' dataset objects, which they reload from the database before use.
Partial Public Class FBank
    Inherits System.Windows.Forms.Form

    Private Sub MontantVenduTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MontantVenduTextBox.TextChanged
        ' Any runtime error in this handler is skipped silently, so a failed conversion or
        ' assignment leaves the other boxes as they were.
        On Error Resume Next

        xmontantAch = Val(MontantVenduTextBox.Text)
        ' An amount above the stock is refused. Setting the text to 0 raises this handler again:
        ' the amount 0 passes the check when xcaisse is not negative, so TReste then shows the
        ' whole xcaisse and Button1 is enabled.
        If xmontantAch > xcaisse Then
            xmontantAch = 0
            MontantVenduTextBox.Text = 0
            Exit Sub
        End If

        ' TReste shows what would remain in stock. For example, xcaisse 1000 and an amount of 300
        ' give 700.
        TReste.Text = xcaisse - (Val(MontantVenduTextBox.Text))
        Button1.Enabled = True
        passG = False

        ' For orders 6, 7, 8 and 14 the rate is divided by 100. For example, amount 500 at rate
        ' 10.5 gives 5250 for most orders but 52.5 for order 6.
        If xordre <> 6 And xordre <> 7 And xordre <> 8 And xordre <> 14 Then
            ContreValDHTextBox.Text = Val(MontantVenduTextBox.Text) * Val(CoursAppliquéTextBox.Text)
        Else
            ContreValDHTextBox.Text = Val(MontantVenduTextBox.Text) * Val(CoursAppliquéTextBox.Text) / 100
        End If

    End Sub

    Private Sub CoursAppliquéTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoursAppliquéTextBox.TextChanged
        ' Uses the same formula as the amount handler, so editing either box keeps the
        ' counter-value current.
        If xordre <> 6 And xordre <> 7 And xordre <> 8 And xordre <> 14 Then
            ContreValDHTextBox.Text = Val(MontantVenduTextBox.Text) * Val(CoursAppliquéTextBox.Text)
        Else
            ContreValDHTextBox.Text = Val(MontantVenduTextBox.Text) * Val(CoursAppliquéTextBox.Text) / 100
        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim coursA, coursA1 As Double
        Dim i, j As Object, k, nbre As Integer
        Dim nvCours, sommeCours, montantV As Double
        nbre = 0
        nbre = NumBnk
        ' Val of an empty box would be 0, so the three required boxes are checked as text before
        ' anything is posted.
        If TBanque.Text = "" Or MontantVenduTextBox.Text = "" Or CoursAppliquéTextBox.Text = "" Then
            MsgBox(" Remplir toutes les données !!")
            Exit Sub
        End If

        ' Rates above twice xcours are refused. For example, with xcours 10, a rate of 20.5 is
        ' rejected and 19 is accepted.
        If Val(CoursAppliquéTextBox.Text) > 2 * xcours Then MsgBox("Corriger le cours !!") : Exit Sub
        ' Disabling the button stops a second click from posting the same line twice. Typing a new
        ' amount enables it again.
        Button1.Enabled = False

        ' In "Plusieurs Devises" mode (RB2) the line is only gathered in tmpBanque; Button2 posts it.
        If RB1.Checked = True Then
        dts1.Clear()
        sql = "select * from Devise"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")

        coursA = 0
        coursA1 = 0
        nvCours = 0
        nb2 = dtt1.Rows.Count
        For i = 0 To nb2 - 1
            ' A Devise row matches by code or by currency name. Every matching row is updated, not
            ' just the first.
            If dtt1.Rows(i).Item("Code") = xcodeD Or dtt1.Rows(i).Item("Devise") = NatureDeviseTextBox.Text Then
                dtt1.Rows(i).Item("Caisse") = dtt1.Rows(i).Item("Caisse") - xmontantAch
                dtt1.Rows(i).Item("Caisse1") = dtt1.Rows(i).Item("Caisse1") + xmontantAch
                coursA = dtt1.Rows(i).Item("AchatInter")
                coursA1 = dtt1.Rows(i).Item("VenteInter")
                ' nvCours is the stock's average rate. For example, AchatInter 1000 and VenteInter
                ' 10500 give 10.5, and selling 200 leaves 800 and 8400, which keeps the ratio at
                ' 10.5. A zero AchatInter leaves nvCours at 0.
                If coursA <> 0 Then nvCours = coursA1 / coursA
                dtt1.Rows(i).Item("AchatInter") = dtt1.Rows(i).Item("AchatInter") - xmontantAch
                dtt1.Rows(i).Item("VenteInter") = dtt1.Rows(i).Item("VenteInter") - (xmontantAch * nvCours)
                ' Once the stock is used up, its value is set to zero so no leftover amount
                ' carries into the next average.
                If dtt1.Rows(i).Item("AchatInter") = 0 Then dtt1.Rows(i).Item("VenteInter") = 0
            End If

            ' The local-money row (code DH) receives the counter-value of the sale.
            If Trim(dtt1.Rows(i).Item("Code")) = "DH" Then
                dtt1.Rows(i).Item("Caisse") = dtt1.Rows(i).Item("Caisse") + Val(ContreValDHTextBox.Text)
            End If
        Next
        ' The command builder generates the update commands from the select statement; Update
        ' needs them to write the changed rows back.
        cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Devise")
        End If


        xdat2 = Today
        ' Reads purchases of the same order dated up to today, newest first, so the loop below
        ' sees the most recent ones first.
        sql = "select * from Achat where  CDate(DateO)<='" & xdat2 & "' " & " and Ordre=" & xordre & "   Order by Num DESC"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        nb1 = dtt1.Rows.Count
        k = 0
        xcoursA = 0

        ' Sums the applied rate of at most the 10 newest purchases.
        For j = 0 To nb1 - 1
            xcoursA = xcoursA + dtt1.Rows(j).Item("CoursAppliqué")
            k = k + 1
            If k >= 10 Then Exit For
        Next

        sommeCours = xcoursA
        ' For example, rates 10.2, 10.4 and 10.6 give a sum of 31.2 and k = 3, so the average is
        ' 10.4. With no purchases, both the sum and xcoursA stay 0.
        If k > 0 Then xcoursA = xcoursA / k Else xcoursA = sommeCours

        dtr = dts.Tables("tmpBanque").NewRow
        dtr.Item("Numborderau") = NumBnk
        dtr.Item("Opération") = NumBnk
        dtr.Item("Ordre") = xordre
        dtr.Item("CodeD") = xcodeD
        If TBanque.Text <> "" Then dtr.Item("Client") = xnom
        If TBanque.Text <> "" Then dtr.Item("Pièce") = xcodebnk
        dtr.Item("DateO") = DateValue(TDate.Text)
        dtr.Item("NatureDevise") = NatureDeviseTextBox.Text
        dtr.Item("CodeD") = xcodeD
        dtr.Item("Heure") = Now
        montantV = Val(MontantVenduTextBox.Text)
        dtr.Item("MontantVendu") = Val(MontantVenduTextBox.Text)
        dtr.Item("Total") = Val(MontantVenduTextBox.Text)
        dtr.Item("CoursAppliqué") = Val(CoursAppliquéTextBox.Text)
        dtr.Item("ContreValDH") = Val(ContreValDHTextBox.Text)
        If xcoursA = 0 Then dtr.Item("CoursA") = sommeCours Else dtr.Item("CoursA") = xcoursA
        ' Total is first set to the amount, then overwritten with the margin. For example, 200 at
        ' 10.8 against an average of 10.4 gives 200 × 0.4 = 80.
        dtr.Item("Total") = Val(MontantVenduTextBox.Text) * (Val(CoursAppliquéTextBox.Text) - xcoursA)

        dtr.Item("Utilisateur") = xutilis

        ' CaisseGen is lowered by the counter-value of this line.
        CaisseGen = CaisseGen - Val(ContreValDHTextBox.Text)
        dts.Tables("tmpBanque").Rows.Add(dtr)
        ' The shared dta may have been reused by another screen since Activated set it.
        dta = New OleDb.OleDbDataAdapter("select * from tmpbanque", cnx)
        cmdb = New OleDb.OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpBanque")
        passG = False
        ' nb3 counts the lines staged in tmpBanque; Button2 later resets it from the table.
        nb3 = nb3 + 1
        Me.Validate()
        Me.DeviseBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)
        ' Only single-currency mode writes the Banque line, the Devise stock and the slip counter
        ' here. In multiple-currency mode these wait for Button2.
        If RB1.Checked = True Then
        sql = "select * from Banque "
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Banque")
        dtt1 = dts1.Tables("Banque")
        nb = dtt1.Rows.Count
        dtr1 = dts1.Tables("Banque").NewRow
        dtr1.Item("Numborderau") = NumBnk
        dtr1.Item("Opération") = NumBnk
        dtr1.Item("CodeD") = xcodeD
        dtr1.Item("Ordre") = xordre
        dtr1.Item("DateO") = DateValue(TDate.Text)
        dtr1.Item("NatureDevise") = NatureDeviseTextBox.Text
        dtr1.Item("Heure") = Now
        dtr1.Item("Utilisateur") = xutilis
        If TBanque.Text <> "" Then dtr1.Item("Client") = xcodebnk
        If TBanque.Text <> "" Then dtr1.Item("Pièce") = xcodebnk
        dtr1.Item("MontantVendu") = Val(MontantVenduTextBox.Text)
        dtr1.Item("Total") = Val(MontantVenduTextBox.Text)
        dtr1.Item("CoursAppliqué") = Val(CoursAppliquéTextBox.Text)
        dtr1.Item("ContreValDH") = Val(ContreValDHTextBox.Text)
        If xcoursA = 0 Then dtr1.Item("CoursA") = sommeCours Else dtr1.Item("CoursA") = xcoursA
        dtr1.Item("Total") = Val(MontantVenduTextBox.Text) * (Val(CoursAppliquéTextBox.Text) - xcoursA)
        dts1.Tables("Banque").Rows.Add(dtr1)
        cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Banque")
        dts1.Clear()
        ' Stores the current slip number in the first Nbre row, which must exist.
        sql = "select * from Nbre"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Nbre")
        dtt1 = dts1.Tables("Nbre")
        dtt1.Rows(0).Item("NbreBnk") = NumBnk
        cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Nbre")
        End If
        BnkB22()
        passG = True
        BanqueDataGridView.Refresh()

        ' Detaching the grid before Fill and reattaching it afterwards makes the grid rebuild from
        ' the reloaded Banque table.
        BanqueDataGridView.DataSource = Nothing
        BanqueTableAdapter.Fill(Me.ChangeGDataSet.Banque)
        BanqueDataGridView.DataSource = BanqueBindingSource

        NatureDeviseTextBox.Text = ""
        ' Clearing the amount raises its TextChanged handler. That handler sets TReste to xcaisse,
        ' turns the counter-value to 0 and enables Button1 again.
        MontantVenduTextBox.Text = ""
        CoursAppliquéTextBox.Text = ""
        TReste.Text = ""
        MontantVenduTextBox.Text = ""
        ' In multiple-currency mode, Button2 becomes available to post the staged lines.
        If RB2.Checked = True Then Button2.Visible = True : Button2.Enabled = True
        ' Disabled again because clearing the amount box above enabled the button through its
        ' handler.
        Button1.Enabled = False
        BanqueTableAdapter.Fill(Me.ChangeGDataSet.Banque)
        DeviseTableAdapter.Fill(Me.ChangeGDataSet.devise)
        DeviseTableAdapter.Fill(Me.ChangeGDataSet.devise)
        BanqueBindingSource.MoveLast()
        BanqueDataGridView.Refresh()

        MsgBox("Opération enregistrée !")
        ' Windows raises Activated when the box closes, Mono does not; the next slip gets its number there.
        If RB1.Checked = True Then passG = True : FBank_Activated(Me, e)

    End Sub

    Private Sub CBnk_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CBnk.SelectedIndexChanged
        TBanque.Text = CBnk.Text
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim i As Object, j, k As Integer
        ' The lines Button1 gathered are read back, as another screen may have reused dts, dta and dtt.
        dta = New OleDb.OleDbDataAdapter("select * from tmpbanque", cnx)
        dts.Clear()
        dta.Fill(dts, "tmpbanque")
        dtt = dts.Tables("tmpbanque")
        ' nb3 now counts every line in tmpbanque, including any staged earlier.
        nb3 = dtt.Rows.Count
        sql = "select * from Banque"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Banque")
        dtt1 = dts1.Tables("Banque")
        nb = dtt1.Rows.Count
        For i = 0 To nb3 - 1
            dtr1 = dts1.Tables("Banque").NewRow
            ' Columns are copied by position, skipping column 0. The copy works only if tmpbanque
            ' and Banque have the same column order for indexes 1 through 25.
            For j = 1 To 25
                dtr1.Item(j) = dtt.Rows(i).Item(j)
            Next
            dts1.Tables("Banque").Rows.Add(dtr1)
        Next
        cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Banque")

        dts1.Clear()
        sql = "select * from Devise"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")
        nb2 = dtt1.Rows.Count

        For k = 0 To dtt.Rows.Count - 1
            xcodeD = dtt.Rows(k).Item("CodeD")
            xdevise = dtt.Rows(k).Item("NatureDevise")
            xmontantAch = dtt.Rows(k).Item("MontantVendu")

            For i = 0 To nb2 - 1
                ' Only the first matching Devise row is changed, and only its Caisse. Caisse1,
                ' AchatInter and VenteInter are not touched here.
                If dtt1.Rows(i).Item("Code") = xcodeD Or dtt1.Rows(i).Item("Devise") = xdevise Then
                    dtt1.Rows(i).Item("Caisse") = dtt1.Rows(i).Item("Caisse") - xmontantAch
                    cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
                    ' Each match is saved to the database at once, as well as in the final update
                    ' after the loop.
                    dta1.Update(dts1, "Devise")
                    Exit For
                End If
            Next
            ' The local-money row (code DH) receives the line's counter-value, as Button1 does for one currency.
            For i = 0 To nb2 - 1
                If Trim(dtt1.Rows(i).Item("Code")) = "DH" Then dtt1.Rows(i).Item("Caisse") = dtt1.Rows(i).Item("Caisse") + dtt.Rows(k).Item("ContreValDH")
            Next
        Next

        cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Devise")

        dts1.Clear()
        sql = "select * from Nbre"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Nbre")
        dtt1 = dts1.Tables("Nbre")
        ' Saves the current slip number so the next slip can continue from it.
        dtt1.Rows(0).Item("NbreBnk") = NumBnk
        cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Nbre")

        passG = True
        MsgBox(" Cessions Enregistrées !")

        BanqueDataGridView.Refresh()
        BanqueDataGridView.DataSource = Nothing
        BanqueTableAdapter.Fill(Me.ChangeGDataSet.Banque)
        BanqueDataGridView.DataSource = BanqueBindingSource
        BanqueDataGridView.Refresh()
        BanqueBindingSource.MoveLast()
        ' Called in both modes once the lines are posted.
        FBank_Activated(Me, e)
    End Sub

    Private Sub RB2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RB2.CheckedChanged
        ' xnbre records the chosen mode: 1 for several currencies, 0 for one.
        If RB2.Checked = True Then xnbre = 1
    End Sub

    Private Sub RB1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RB1.CheckedChanged
        If RB1.Checked = True Then xnbre = 0
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

    End Sub

    Private Sub Button5_Click_1(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' Hiding keeps this form instance and its field values for the next time it is shown.
        Me.Hide()
        FMenu.Show()
    End Sub

    Private Sub ContreValDHTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles ContreValDHTextBox.TextChanged
        ' Copies each counter-value into TPassDH, whose own handler turns it into the number
        ' MTPass.
        TPassDH.Text = ContreValDHTextBox.Text
    End Sub

    Private Sub TPassDH_TextChanged(sender As System.Object, e As System.EventArgs) Handles TPassDH.TextChanged
        MTPass = Val(TPassDH.Text)
    End Sub

    ''' <summary>
    ''' The chosen bank (CodeBnk.Nom) gives xcodebnk, its Sigle, which Button1 writes to Banque.Client
    ''' and Pièce (the bank statement matches on it), and xnom, written to tmpBanque.Client.
    ''' </summary>
    Private Sub TBanque_TextChanged(sender As System.Object, e As System.EventArgs) Handles TBanque.TextChanged
        ' Errors are skipped. If no bank matches the name, xcodebnk and xnom keep the values from
        ' the previous bank.
        On Error Resume Next
        sql = "select * from CodeBnk where Nom=?"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        cmd1.Parameters.AddWithValue("?", TBanque.Text)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "CodeBnk")
        dtt1 = dts1.Tables("CodeBnk")
        If dtt1.Rows.Count > 0 Then
            xcodebnk = dtt1.Rows(0).Item("Sigle")
            xnom = TBanque.Text
        End If
    End Sub

    ''' <summary>
    ''' Consulter: shows the Banque lines of one slip number; an empty answer shows them all.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        rep = InputBox("Donnez le N° de Bordereau: ", "Consulter")
        ' Val gives 0 for an empty, cancelled, zero or non-numeric answer, and any of these
        ' removes the filter.
        If Val(rep) > 0 Then
            BanqueBindingSource.Filter = "NumBorderau=" & Val(rep)
        Else
            BanqueBindingSource.RemoveFilter()
        End If
        BanqueDataGridView.Refresh()
    End Sub

    ''' <summary>
    ''' Supprimer: deletes the selected Banque line and undoes what Button1 posted for it: the
    ''' currency's Caisse, Caisse1, AchatInter and VenteInter (at the stock's average rate) and the
    ''' DH till. The screen and its shared x variables are left as they are.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim codeD, montant, contreVal, nvCours
        ' The three values are read before RemoveCurrent, because after removal Current points to
        ' another row.
        If BanqueBindingSource.Current Is Nothing Then Exit Sub
        rep = MsgBox("Voulez-vraiment supprimer ce Bon?", vbYesNo + vbQuestion + vbDefaultButton2, "Confirmation")
        If rep = vbYes Then
            codeD = BanqueBindingSource.Current("CodeD")
            montant = BanqueBindingSource.Current("MontantVendu")
            contreVal = BanqueBindingSource.Current("ContreValDH")
            BanqueBindingSource.RemoveCurrent()
            BanqueTableAdapter.Update(Me.ChangeGDataSet.Banque)

            dts1.Clear()
            sql = "select * from Devise"
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Devise")
            dtt1 = dts1.Tables("Devise")
            For i = 0 To dtt1.Rows.Count - 1
                ' Rows are matched only by code here, not by currency name.
                If dtt1.Rows(i).Item("Code") = codeD Then
                    dtt1.Rows(i).Item("Caisse") = dtt1.Rows(i).Item("Caisse") + montant
                    dtt1.Rows(i).Item("Caisse1") = dtt1.Rows(i).Item("Caisse1") - montant
                    nvCours = 0
                    ' The average rate is taken before AchatInter grows, so it stays the same. For
                    ' example, 800 and 8400 give 10.5, and restoring 200 gives 1000 and 10500.
                    If dtt1.Rows(i).Item("AchatInter") <> 0 Then nvCours = dtt1.Rows(i).Item("VenteInter") / dtt1.Rows(i).Item("AchatInter")
                    dtt1.Rows(i).Item("AchatInter") = dtt1.Rows(i).Item("AchatInter") + montant
                    dtt1.Rows(i).Item("VenteInter") = dtt1.Rows(i).Item("VenteInter") + montant * nvCours
                End If
                ' Takes back the counter-value that the sale added to the DH till.
                If Trim(dtt1.Rows(i).Item("Code")) = "DH" Then dtt1.Rows(i).Item("Caisse") = dtt1.Rows(i).Item("Caisse") - contreVal
            Next
            cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Devise")
            ' Reloads the bound Devise table so the screen shows the restored stock.
            DeviseTableAdapter.Fill(Me.ChangeGDataSet.devise)
            MsgBox("Bon Supprimé!")
        End If
    End Sub

    ''' <summary>
    ''' Refresh: reloads the Banque grid from the database and shows every line.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        BanqueBindingSource.RemoveFilter()
        BanqueDataGridView.DataSource = Nothing
        BanqueTableAdapter.Fill(Me.ChangeGDataSet.Banque)
        BanqueDataGridView.DataSource = BanqueBindingSource
        ' MoveLast selects the newest line after the reload.
        BanqueBindingSource.MoveLast()
        BanqueDataGridView.Refresh()
    End Sub

    Private Sub BanqueDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles BanqueDataGridView.CellContentClick

    End Sub

    Private Sub BanqueDataGridView_Click(sender As System.Object, e As System.EventArgs) Handles BanqueDataGridView.Click

    End Sub

    Private Sub BanqueDataGridView_DoubleClick(sender As System.Object, e As System.EventArgs) Handles BanqueDataGridView.DoubleClick

    End Sub

    Private Sub BanqueDataGridView_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles BanqueDataGridView.MouseDown

    End Sub
End Class
