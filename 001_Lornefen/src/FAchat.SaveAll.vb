' Records a currency purchase, held in the rows of dtt, as one numbered slip, then updates the
' balances and the customer record and starts printing. Button2_Click reads the counter from Nbre
' and writes every line to Achat under the next number. It then stores that number back, applies
' each line to the Devise balances, registers the customer by ID, prints according to defImp and
' defDord, and returns to FMenu. All database work uses the shared cnx connection and reuses dts1,
' which is cleared before each table is loaded.
Partial Public Class FAchat
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' The slip number is the stored counter plus one. It is written back to Nbre only after
        ' the lines are saved, so a failed save leaves the counter unchanged.
        sql = "select * from Nbre"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx

        dts1.Clear()
        dta1.Fill(dts1, "Nbre")
        dtt1 = dts1.Tables("Nbre")
        ' Nbre must hold at least one row, and only its first row is read.
        numbon = dtt1.Rows(0).Item("nachat")
        numbon = numbon + 1
        dts1.Clear()

        ' Pads the counter to five digits and appends the last two digits of the current year,
        ' e.g. numbon 42 gives "A00042/" plus those two digits. From 10000 up, the number is
        ' written without padding.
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

        sql = "select * from Achat"

        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        nb = dtt1.Rows.Count

        ' While the lines are saved, a failing statement stops the remaining steps and its error
        ' is shown, so nothing else is changed when the lines are not saved.
        On Error GoTo ErrEnregistrement
        Dim i, j As Integer
        ' Each purchase line becomes a new Achat row. Columns 1 to 39 are copied by position, so
        ' dtt and Achat must share that column order, and column 0 is not copied.
        For j = 0 To dtt.Rows.Count - 1
            dtr1 = dts1.Tables("Achat").NewRow
            For i = 1 To 39
                dtr1(i) = dtt.Rows(j)(i)
            Next i

            dtr1("NumBorderau") = numbon
            dtr1("NumBT") = NumBT
            dts1.Tables("Achat").Rows.Add(dtr1)
        Next j

        ' The command builder derives the INSERT from the select on Achat, and Update sends the
        ' added rows.
        cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Achat")
        ' Once the lines are saved, a failing statement is skipped and the next one still runs.
        On Error Resume Next

        dts1.Clear()
        sql = "select * from Nbre"

        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Nbre")
        dtt1 = dts1.Tables("Nbre")
        nb = dtt1.Rows(0).Item("nachat")
        ' The counter becomes the number just used, so the next slip reads it and adds one.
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

        ' For each line, the matching currency row gains the bought amount in AchatJ and Caisse.
        ' The DH row loses ContreValDH in Caisse and in the cashier's own till: Caisse1 for
        ' Caissier1, Caisse2 otherwise. For example, a line of 100 units with ContreValDH 1050
        ' adds 100 to that currency and takes 1050 from DH.
        For j = 0 To dtt.Rows.Count - 1
            xcodeD = dtt.Rows(j).Item("CodeD")
            xmontantAch = dtt.Rows(j).Item("MontantAcheté")
            xcours1 = dtt.Rows(j).Item("CoursAppliqué")

            For q = 0 To nb2 - 1

                If dtt1.Rows(q).Item("Code") = xcodeD Then
                    dtt1.Rows(q).Item("AchatJ") = dtt1.Rows(q).Item("AchatJ") + xmontantAch
                    dtt1.Rows(q).Item("Caisse") = dtt1.Rows(q).Item("Caisse") + xmontantAch
                    If dtt1.Rows(q).Item("AchatClientèle") <> xcours1 Then
                        dtt1.Rows(q).Item("AchatClientèle") = xcours1
                    End If
                    ' xcoursMoy is not reset in this method, so AchatInter receives the highest
                    ' rate seen so far, across lines and currencies.
                    If xcoursMoy < xcours1 Then
                        xcoursMoy = xcours1
                    End If
                    If xcoursMoy < dtt1.Rows(q).Item("AchatClientèle") Then
                        xcoursMoy = dtt1.Rows(q).Item("AchatClientèle")
                    End If
                    dtt1.Rows(q).Item("AchatInter") = xcoursMoy

                End If

                If dtt1.Rows(q).Item("Code") = "DH" Then
                    dtt1.Rows(q).Item("Caisse") = dtt1.Rows(q).Item("Caisse") - dtt.Rows(j).Item("ContreValDH")
                    If xutilis = "Caissier1" Then
                        dtt1.Rows(q).Item("Caisse1") = dtt1.Rows(q).Item("Caisse1") - dtt.Rows(j).Item("ContreValDH")
                    Else
                        dtt1.Rows(q).Item("Caisse2") = dtt1.Rows(q).Item("Caisse2") - dtt.Rows(j).Item("ContreValDH")
                    End If
                End If
            Next q
            ' Devise is written back after each line, not once at the end.
            cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Devise")
        Next j

        xCIN = TIdentifiant.Text
        ' A customer is recorded only when an ID is entered. The lookup trims both sides, but a
        ' new row stores the ID untrimmed. For an existing customer only Passport is updated, and
        ' only when PièceTextBox is filled.
        If xCIN <> "" Then
            trouve = False
            dts1.Clear()
            ' The ? placeholder is filled by position from the single parameter, so its name does
            ' not matter to OleDb.
            sql = "select * from Client where Trim(CNI)=?"
            cmd1 = New OleDb.OleDbCommand(sql)
            cmd1.Parameters.AddWithValue("@CNI", Trim(xCIN))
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
                If PièceTextBox.Text <> "" Then dtt1.Rows(0).Item("Passport") = PièceTextBox.Text
                cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
                dta1.Update(dts1, "client")
            End If
        End If

        ImpDrct = False
        ' defImp picks the printing route. 0 opens one of four slip screens chosen by defDord, 1
        ' prints once, 2 prints once or twice depending on NbreB, and 3 and 4 open FIA23. In
        ' routes 1 and 2, a checked CB2B adds one more copy.
        If defImp = 0 Then
            ImpDrct = True
            If defDord = 1 Then FPA.Show()
            If defDord = 2 Then FPAP.Show()
            If defDord = 3 Then FPA1B.Show()
            If defDord = 4 Then FPAP1B.Show()
        End If

        If defImp = 2 Then
            Impach()
            If NbreB = 2 Then
                Impach()
            End If
            If CB2B.Checked = True Then Impach()
        End If

        If defImp = 1 Then
            ImpDrct = False
            Impach()
            If CB2B.Checked = True Then Impach()
        End If
        If defImp = 3 Then
            FIA23.Show()
        End If

        If defImp = 4 Then
            FIA23.Show()
        End If

        ' The slip screen's Activated (Mono raises it only here, not inside Show) runs before
        ' tmpachat is emptied.
        Application.DoEvents()
        passG = True

        initAch()

        chemin = Application.StartupPath & "\"
        fich11 = chemin & "BPA.pdf"
        Me.Hide()
        FMenu.Show()
        Exit Sub
ErrEnregistrement:
        ' Reached only from failures while saving the lines. The message is shown and the method
        ' ends, so the counter, balances and customer are left as they were.
        MsgBox(Err.Description)
    End Sub

    Private Sub RB2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB2.CheckedChanged
        ' CheckedChanged also fires when a button is cleared, so only the button being checked
        ' sets xnbre.
        If RB2.Checked = True Then
            xnbre = 1
            Exit Sub
        End If
    End Sub

    Private Sub RB1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB1.CheckedChanged
        If RB1.Checked = True Then
            xnbre = 0
            Exit Sub
        End If
    End Sub

    Private Sub DeviseBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeviseBindingNavigatorSaveItem.Click
        ' Validate commits the focused control's edit, and EndEdit pushes the current row into the
        ' dataset, before UpdateAll writes the changed tables. Without the first two steps, the
        ' last edit would not be saved.
        Me.Validate()
        Me.DeviseBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)

    End Sub

End Class
