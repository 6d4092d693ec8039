''' <summary>
''' Edits or deletes one purchase (Achat) or sale (Vente) slip and keeps each currency's cash
''' balance (Caisse in Devise) in step with the change. RadioButton1 picks purchases and
''' RadioButton2 picks sales, both for the lookup and for every write. Load fills the currency table
''' once, and Activated hides the edit controls on every showing. Entering an accepted code reveals
''' the slip search, and the search runs ach or vent and keeps the slip's original values. Button1
''' saves the edits and Button2 deletes the slip. Both rely on the shared dtt/dta/dts and
''' dtt1/dta1/dts1 state that the search left behind, so a successful search must come first.
''' </summary>
Public Class FGRT
    ''' <summary>
    ''' The values of the slip as loaded by the search. Button1 compares them to detect an edit and
    ''' uses the old amount to reverse its effect on the balance.
    ''' </summary>
    Dim xmontant1, xcontrvaldh1 As Double
    Dim xdevise1 As String
    Dim xordre1 As Byte
    ''' <summary>
    ''' Loads the Achat rows whose numborderau equals xnbon into dtt, then reloads Devise so the
    ''' balances start from current database values. trouve is set only when exactly one row
    ''' matches, so a missing or duplicated slip number counts as not found.
    ''' </summary>
    Sub ach()
        trouve = False
        sql = "select * from Achat where numborderau=" & xnbon & ""
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        ' Clearing first keeps only this slip's rows, because later handlers edit row 0 blindly.
        dts.Clear()
        dta.Fill(dts, "Achat")
        dtt = dts.Tables("Achat")
        nb = dtt.Rows.Count

        sql = "select * from Devise order by ordre"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")

        nb1 = dtt1.Rows.Count

        ComboBox1.Items.Clear()
        For i = 0 To nb1 - 1
            ComboBox1.Items.Add(dtt1.Rows(i).Item("Devise"))
        Next

        If nb = 1 Then
            trouve = True
        End If

    End Sub

    ''' <summary>
    ''' Performs the same single-slip lookup on Vente. Unlike ach, it does not reload Devise and
    ''' relies on the dtt1 copy filled by Load.
    ''' </summary>
    Sub vent()
        trouve = False
        sql = "select * from Vente where numborderau=" & xnbon & ""
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "Vente")
        dtt = dts.Tables("Vente")
        nb = dtt.Rows.Count
        If nb = 1 Then
            trouve = True
        End If
    End Sub

    ''' <summary>
    ''' On Enter, the text is compared with two fixed codes, the first after UCase so its letter
    ''' case is ignored and the second exactly. A match reveals the search controls and anything
    ''' else clears the box.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            If UCase(TextBox1.Text) = "ADMIN_PASSWORD" Or TextBox1.Text = "USER_PASSWORD" Then
                GroupBox1.Visible = True
                GroupBox2.Visible = True
                RadioButton1.Visible = True
                RadioButton2.Visible = True
                TextBox2.Visible = True
            Else
                TextBox1.Text = ""
            End If
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' The radio button decides both the table and which set of text boxes supplies the edited
    ''' values: the T-prefixed boxes for purchases and the "1"-suffixed boxes for sales.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If RadioButton1.Checked = True Then
            xdevise = Tdevise.Text
            xmontant = Val(Tmontant.Text)
            xcours = Val(tcours.Text)
            xcontrvalDH = Val(tcvdh.Text)
        End If
        If RadioButton2.Checked = True Then
            xdevise = tdevise1.Text
            xmontant = Val(tmontant1.Text)
            xcours = Val(tcours1.Text)
            xcontrvalDH = Val(tcvdh1.Text)
        End If
        ' When none of the four values differs from the snapshot, nothing is written and the form
        ' simply hides.
        If xdevise <> xdevise1 Or xmontant <> xmontant1 Or xcours <> xcours1 Or xcontrvalDH <> xcontrvaldh1 Then
            ' With the same currency, the balance moves only by the difference. For example, a
            ' purchase edited from 100 to 150 gives Caisse −100 +150 = +50, and a sale edited the
            ' same way gives +100 −150 = −50.
            If xdevise = xdevise1 Then

                If RadioButton1.Checked = True Then dtt.Rows(0).Item("MontantAcheté") = xmontant
                If RadioButton2.Checked = True Then dtt.Rows(0).Item("Montantvendu") = xmontant
                dtt.Rows(0).Item("CoursAppliqué") = xcours
                dtt.Rows(0).Item("ContreValDH") = xcontrvalDH
                ' The command builder derives the UPDATE command from the adapter's select, so
                ' Update can write the edited row 0 back.
                cmdb = New OleDb.OleDbCommandBuilder(dta)
                If RadioButton1.Checked = True Then dta.Update(dts, "Achat")
                If RadioButton2.Checked = True Then dta.Update(dts, "Vente")

                ' Update runs on every pass, but it only sends rows still marked modified, so only
                ' the matching currency row is written.
                For i = 0 To nb1 - 1
                    If dtt1.Rows(i).Item("Devise") = xdevise Then
                        If RadioButton1.Checked = True Then dtt1.Rows(i).Item("Caisse") = dtt1.Rows(i).Item("Caisse") - xmontant1 + xmontant
                        If RadioButton2.Checked = True Then dtt1.Rows(i).Item("Caisse") = dtt1.Rows(i).Item("Caisse") + xmontant1 - xmontant
                    End If
                    cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
                    dta1.Update(dts1, "Devise")
                Next

            End If

            ' With a changed currency, the new currency receives the full new amount and the old
            ' one loses the full old amount. For example, a purchase changed from 100 USD to 90
            ' EUR gives EUR +90 and USD −100, and a sale gives the reverse.
            If xdevise <> xdevise1 Then
                dtt.Rows(0).Item("NatureDevise") = xdevise
                If RadioButton1.Checked = True Then dtt.Rows(0).Item("MontantAcheté") = xmontant
                If RadioButton2.Checked = True Then dtt.Rows(0).Item("Montantvendu") = xmontant

                dtt.Rows(0).Item("CoursAppliqué") = xcours
                dtt.Rows(0).Item("ContreValDH") = xcontrvalDH
                cmdb = New OleDb.OleDbCommandBuilder(dta)
                If RadioButton1.Checked = True Then dta.Update(dts, "Achat")
                If RadioButton2.Checked = True Then dta.Update(dts, "Vente")

                For i = 0 To nb1 - 1
                    If dtt1.Rows(i).Item("Devise") = xdevise Then
                        If RadioButton1.Checked = True Then dtt1.Rows(i).Item("Caisse") = dtt1.Rows(i).Item("Caisse") + xmontant
                        If RadioButton2.Checked = True Then dtt1.Rows(i).Item("Caisse") = dtt1.Rows(i).Item("Caisse") - xmontant
                    End If
                    cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
                    dta1.Update(dts1, "Devise")
                Next

                For i = 0 To nb1 - 1
                    If dtt1.Rows(i).Item("Devise") = xdevise1 Then
                        If RadioButton1.Checked = True Then dtt1.Rows(i).Item("Caisse") = dtt1.Rows(i).Item("Caisse") - xmontant1
                        If RadioButton2.Checked = True Then dtt1.Rows(i).Item("Caisse") = dtt1.Rows(i).Item("Caisse") + xmontant1
                    End If
                    cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
                    dta1.Update(dts1, "Devise")
                Next

            End If
            MsgBox(" C'est Modifié !")
        End If
        Me.Hide()

    End Sub

    Private Sub FGRT_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        GroupBox1.Visible = False
        GroupBox2.Visible = False
        RadioButton1.Visible = False
        RadioButton2.Visible = False
        RadioButton1.Checked = True
        Button1.Visible = False
        Button2.Visible = False

    End Sub

    ''' <summary>
    ''' Both combos are filled from the Devise table in its ordre order. ComboBox2 writes into
    ''' Tdevise and ComboBox1 writes into tdevise1.
    ''' </summary>
    Private Sub FGRT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sql = "select * from Devise order by ordre"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")

        nb1 = dtt1.Rows.Count
        ComboBox1.Items.Clear()
        For i = 0 To nb1 - 1
            ComboBox1.Items.Add(dtt1.Rows(i).Item("Devise"))
        Next

        ComboBox2.Items.Clear()
        For i = 0 To nb1 - 1
            ComboBox2.Items.Add(dtt1.Rows(i).Item("Devise"))
        Next
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    ''' <summary>
    ''' Input is acted on only on Enter with a non-empty box, and Val turns the text into the slip
    ''' number. On success, the fields are filled and the original values are saved in the "1"
    ''' variables. On failure, the buttons are hidden so that neither edit nor delete can act on a
    ''' stale row.
    ''' </summary>
    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        If TextBox2.Text <> "" Then
            If e.KeyChar = ChrW(Keys.Enter) Then
                xnbon = Val(TextBox2.Text)
                If RadioButton1.Checked = True Then ach()
                If RadioButton2.Checked = True Then vent()
                If trouve = True Then
                    Tdevise.Text = dtt.Rows(0).Item("NatureDevise")
                    If RadioButton1.Checked = True Then Tmontant.Text = dtt.Rows(0).Item("MontantAcheté")
                    If RadioButton2.Checked = True Then Tmontant.Text = dtt.Rows(0).Item("MontantVendu")

                    tcours.Text = dtt.Rows(0).Item("CoursAppliqué")
                    tcvdh.Text = dtt.Rows(0).Item("ContreValDH")
                    xdevise1 = dtt.Rows(0).Item("Naturedevise")
                    ' Tmontant has just received whichever amount column matches the mode, so this
                    ' snapshot is the purchase or sale amount.
                    xmontant1 = Val(Tmontant.Text)
                    xcours1 = dtt.Rows(0).Item("CoursAppliqué")
                    xcontrvaldh1 = dtt.Rows(0).Item("ContreValDH")
                    xordre = dtt.Rows(0).Item("ordre")
                    tdevise1.Text = dtt.Rows(0).Item("NatureDevise")
                    Button1.Visible = True
                    Button2.Visible = True

                Else
                    Button1.Visible = False
                    Button2.Visible = False
                End If
            End If

        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        tdevise1.Text = ComboBox1.Text
    End Sub

    ''' <summary>
    ''' Keeps the sale-side countervalue equal to amount × rate, for example 200 × 10.5 = 2100.
    ''' Non-numeric text reads as 0 through Val.
    ''' </summary>
    Private Sub tmontant1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmontant1.TextChanged
        tcvdh1.Text = Val(tmontant1.Text) * Val(tcours1.Text)
    End Sub

    Private Sub tcours1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcours1.TextChanged
        tcvdh1.Text = Val(tmontant1.Text) * Val(tcours1.Text)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The confirmation defaults to No through vbDefaultButton2, so a stray Enter does not
        ' delete.
        rep = MsgBox("Voulez-vraiment supprimer ce Bon?", vbYesNo + vbQuestion + vbDefaultButton2, "Confirmation")
        If rep = vbYes Then
            ' The currency and amount are those of the slip as loaded by the search.
            xdevise = xdevise1
            xmontant = xmontant1
            xcours = Val(tcours.Text)
            xcontrvalDH = Val(tcvdh.Text)

            ' Delete only marks the row. The builder-generated DELETE command runs on Update.
            dtt.Rows(0).Delete()
            cmdb = New OleDb.OleDbCommandBuilder(dta)
            If RadioButton1.Checked = True Then dta.Update(dts, "Achat")
            If RadioButton2.Checked = True Then dta.Update(dts, "Vente")

            ' Undoes the slip's original effect: a deleted purchase takes its amount out of Caisse
            ' and a deleted sale puts it back.
            For i = 0 To nb1 - 1
                If dtt1.Rows(i).Item("Devise") = xdevise Then
                    If RadioButton1.Checked = True Then dtt1.Rows(i).Item("Caisse") = dtt1.Rows(i).Item("Caisse") - xmontant
                    If RadioButton2.Checked = True Then dtt1.Rows(i).Item("Caisse") = dtt1.Rows(i).Item("Caisse") + xmontant
                End If
                cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
                dta1.Update(dts1, "Devise")
            Next
            OrdreJour()
            MsgBox("Bon Supprimé! Click sur defaut puis ord bord")
        End If

        Me.Hide()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        FDownload.Show()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Tdevise.Text = ComboBox2.Text
    End Sub

    Private Sub Tdevise_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tdevise.TextChanged

    End Sub
End Class
