' This form sells a currency amount to a client. It reads the voucher counter from table Nbre and
' looks up the chosen currency's selling rate, cash on hand and order in table devise. It
' recomputes the local counter-value whenever the amount or the rate changes. Its methods share
' variables such as sql, cmd1, dta1, dts1, dtt1, xcours, xcaisse, xordre and passG, and each query
' overwrites them, so every lookup refills dts1 before reading dtt1. Load fills the lists and sets
' passG, Activated calls initV, and verifVO renumbers today's sales and writes the last number
' back to Nbre.
Imports System.Data.OleDb

Partial Public Class FVente


    Inherits System.Windows.Forms.Form
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Renumbers today's sales consecutively from the voucher number on the first row returned.
    ''' With no sale today, nothing is renumbered and the stored counter is left as is.
    ''' </summary>
    Sub verifVO()
        ' Any failure in the queries or updates jumps to ErrVerif, which only shows the message.
        ' If Vente was already saved at that point, its renumbering stays even though Nbre was not
        ' updated.
        On Error GoTo ErrVerif
        xdat1 = Today
        ' The date is formatted as text, converted back with CDate and concatenated into the
        ' query. Sorting by heure makes the numbering follow the time of each sale.
        sql = "select * from Vente where datevalue(DateO)= '" & CDate(Format(xdat1, "dd/MM/yyyy")) & "' order by heure"
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Vente")
        dtt = dts.Tables("Vente")
        Dim a = dtt.Rows.Count
        If a = 0 Then Exit Sub
        ' The first row's number is the starting point. For example, if that row holds 41 and
        ' three sales exist, they become 41, 42 and 43.
        numbon = dtt.Rows(0)("NumBorderau")

        For i = 0 To dtt.Rows.Count - 1
            dtt.Rows(i)("NumBorderau") = numbon

            ' Mid(Year(Today), 3, 2) takes the last two digits of the current year. The number is
            ' zero-padded to five digits, so 7 gives V00007 and 123 gives V00123, each followed by
            ' a slash and those two digits. Numbers from 10000 upward get no padding.
            If numbon < 10 Then NumBT = "V0000" & numbon & "/" & Mid(Year(Today), 3, 2)
            If numbon >= 10 And numbon < 100 Then NumBT = "V000" & numbon & "/" & Mid(Year(Today), 3, 2)
            If numbon >= 100 And numbon < 1000 Then NumBT = "V00" & numbon & "/" & Mid(Year(Today), 3, 2)
            If numbon >= 1000 And numbon < 10000 Then NumBT = "V0" & numbon & "/" & Mid(Year(Today), 3, 2)
            If numbon >= 10000 Then NumBT = "V" & numbon & "/" & Mid(Year(Today), 3, 2)
            dtt.Rows(i)("NumBT") = NumBT
            ' After the loop, numbon is one past the last number used, which is why Nbre is
            ' written with numbon - 1.
            numbon = numbon + 1
        Next


        ' The command builder derives the UPDATE statements from the select, so dta.Update can
        ' write back the changed NumBorderau and NumBT columns.
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "Vente")
        dts1.Clear()
        sql = "select * from Nbre"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Nbre")
        dtt1 = dts1.Tables("Nbre")
        ' Only row 0 of Nbre holds the counter. Continuing the example, numbon ends at 44 and the
        ' stored counter becomes 43.
        dtt1.Rows(0)("nvente") = numbon - 1
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Nbre")
        dts1.Clear()
        Exit Sub
ErrVerif:
        MsgBox(Err.Description)
    End Sub
    Sub initV()
        ' The reset runs only while passG is True. Load sets it, and an accepted amount clears it,
        ' so reactivating the form during a sale does not wipe what was typed.
        If passG = True Then
            Me.DeviseTableAdapter.Fill(Me.ChangeGDataSet.devise)
            FMenu.TmpV()
            sql = "select * from Nbre"
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dts1.Clear()
            dta1.Fill(dts1, "Nbre")
            dtt1 = dts1.Tables("Nbre")
            NumbonV = dtt1.Rows(0)("nvente")
            ' The next voucher is the stored counter plus one, formatted with the same padding as
            ' in verifVO. It is only shown here; the counter itself is not written back.
            NumbonV = NumbonV + 1
            NumBTV = ""
            If NumbonV < 10 Then NumBTV = "V0000" & NumbonV & "/" & Mid(Year(Today), 3, 2)
            If NumbonV >= 10 And NumbonV < 100 Then NumBTV = "V000" & NumbonV & "/" & Mid(Year(Today), 3, 2)
            If NumbonV >= 100 And NumbonV < 1000 Then NumBTV = "V00" & NumbonV & "/" & Mid(Year(Today), 3, 2)
            If NumbonV >= 1000 And NumbonV < 10000 Then NumBTV = "V0" & NumbonV & "/" & Mid(Year(Today), 3, 2)
            If NumbonV >= 10000 Then NumBTV = "V" & NumbonV & "/" & Mid(Year(Today), 3, 2)
            NumBorderauTextBox.Text = NumBTV
            Button1.Enabled = False
            TextBox1.Text = NumBTV
            Timer1.Enabled = True
            TDate.Text = Now
            RB1.Checked = True
            DeviseBindingSource.Sort = "Ordre"
            VenteBindingSource.Sort = "Heure"
            VenteDataGridView.Update()
            ' Setting DataSource to Nothing and back forces the grid to reload. MoveFirst then
            ' MoveLast leaves the current row on the latest sale in Heure order.
            VenteDataGridView.DataSource = Nothing
            VenteDataGridView.DataSource = VenteBindingSource
            VenteDataGridView.Refresh()
            VenteBindingSource.MoveFirst()
            VenteBindingSource.MoveLast()
            VenteDataGridView.Refresh()

            Button1.Enabled = False
            Button2.Enabled = False
            NatureDeviseTextBox.Text = ""
            ' The field is blanked before "1 Euro" is written so that TextChanged fires even when
            ' it already held "1 Euro". This makes NatureDeviseTextBox_TextChanged reload the rate
            ' on every reset.
            NatureDeviseTextBox.Text = "1 Euro"
            NumBorderauTextBox.Text = NumBTV
            MontantVenduTextBox.Text = ""
            xnid = "PASS"
            xcodeD = "EUR"
            TPays.Text = ""
            ' defClient chooses the default client category. MR gives code 301, while MRE gives
            ' 302 and also prefills the country and shows the country group.
            If defClient = "MR" Then xcedant = "MR" : xcodDot = 301 : RMR.Checked = True

            If defClient = "MRE" Then
                RMRE.Checked = True
                xcedant = "MRE"
                xcodDot = 302
                CPays.Text = defPay
                TPays.Text = defPay
                Gpays.Visible = True
            End If

            ' The devise lookup is repeated here because it also needs AchatClientèle, which the
            ' TextChanged handler does not read. The loop stops at the first row matching the
            ' currency text. If no row matches, the values from the previous lookup stay in place.
            sql = "select * from devise order by ordre"
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "devise")
            dtt1 = dts1.Tables("devise")
            nb1 = dtt1.Rows.Count
            xdevise = NatureDeviseTextBox.Text
            For t = 0 To nb1 - 1
                If dtt1.Rows(t)("Devise") = xdevise Then
                    xcours = dtt1.Rows(t)("VenteClientèle")
                    xcoursA = dtt1.Rows(t)("AchatClientèle")
                    xcodeD = dtt1.Rows(t)("Code")
                    xordre = dtt1.Rows(t)("Ordre")
                    xcaisse = dtt1.Rows(t)("Caisse")
                    Exit For
                End If
            Next
            CoursAppliquéTextBox.Text = xcours
            ' TReste starts at the full cash on hand for the currency and is reduced as an amount
            ' is typed.
            TReste.Text = xcaisse
            RDotT.Checked = True
            RPass.Checked = True
            Button2.Visible = False
            xnbre = 0
            totD = 0
            xnbre = 0
            nb3 = 0
            CDevise.Text = "1 Euro"
            xdotation = "Dotation touristique"
            xCND = 1
            xrachat = "N"
            xmineur = "N"
            CPassE.Checked = False
            CMineur.Checked = False
            TAdresse.Text = ""
            ClientTextBox.Text = ""
            TPass.Text = ""
            TCNI.Text = ""
            TMDot.Text = ""
            choi = 0
            Button1.Enabled = True
            CRachat.Checked = False
            TJRacha.Visible = False
            LJR.Visible = False
            TJRacha.Text = ""
            ClientTextBox.Text = ""
            xnom = ""
            RPerson1.Checked = True
            RPerson2.Checked = False


        End If


        ' Defaut, the CSIR reset and the client list clearing run on every activation, whatever
        ' the value of passG.
        Call Defaut()
        CSIR.Checked = False
        ListClient.Items.Clear()


    End Sub

    Private Sub FVente_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        Call initV()
    End Sub

    Private Sub FVente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DeviseTableAdapter.Fill(Me.ChangeGDataSet.devise)
        ' passG is set so that the first Activated event runs the full reset in initV.
        passG = True
        sql = "select * from devise order by ordre"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "devise")
        dtt1 = dts1.Tables("devise")
        nb1 = dtt1.Rows.Count
        For i = 0 To nb1 - 1
            ' Rows whose ordre is 20 are kept out of the currency choice list. They are still read
            ' by the lookups that match on the currency text.
            If dtt1.Rows(i)("ordre") <> 20 Then
                CDevise.Items.Add(dtt1.Rows(i)("Devise"))
            End If
        Next
        sql = "select * from Pays order by pays"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Pays")
        dtt1 = dts1.Tables("Pays")
        nb1 = dtt1.Rows.Count

        For i = 0 To nb1 - 1
            CPays.Items.Add(dtt1.Rows(i)("pays"))
        Next
        CB2B.Checked = False
    End Sub

    Private Sub DeviseBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeviseBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.DeviseBindingSource.EndEdit()
        ' UpdateAll writes any edits made in the bound devise grid back to the database.
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        sav24()
    End Sub

    ''' <summary>
    ''' This handler and the other empty ones without a Handles clause are not attached to any event
    ''' in this code.
    ''' </summary>
    Private Sub TPays_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CPays_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RER_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RENR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RMRE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RMR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RB2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RB1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MontantVenduTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ContreValDHTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The wired tick handler is Timer1_Tick1. This one has no Handles clause.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub CoursAppliquéTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub NatureDeviseTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Every change to the currency text refreshes the rate, cash, code and ordre, whether the
        ' change comes from CDevise or from initV. Writing CoursAppliquéTextBox then raises its
        ' TextChanged, which recomputes the counter-value.
        On Error Resume Next
        sql = "select * from devise order by ordre"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "devise")
        dtt1 = dts1.Tables("devise")
        nb1 = dtt1.Rows.Count
        xdevise = NatureDeviseTextBox.Text
        For i = 0 To nb1
            If dtt1.Rows(i)("Devise") = xdevise Then
                xcours = dtt1.Rows(i)("VenteClientèle")
                xcaisse = dtt1.Rows(i)("Caisse")
                xcodeD = dtt1.Rows(i)("Code")
                xordre = dtt1.Rows(i)("Ordre")
                Exit For
            End If
        Next
        CoursAppliquéTextBox.Text = xcours
    End Sub

    Private Sub CDevise_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer1_Tick1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        TDate.Text = Now
        ' Each tick shows the current time and refills the devise table, so the grid picks up
        ' rates changed elsewhere.
        Me.DeviseTableAdapter.Fill(Me.ChangeGDataSet.devise)
        DeviseDataGridView.Refresh()

    End Sub

    Private Sub MontantVenduTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MontantVenduTextBox.KeyDown
        ' Suppressing the key stops the numeric-keypad decimal key from entering a character into
        ' the amount.
        If e.KeyCode = Keys.Decimal Then
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub MontantVenduTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MontantVenduTextBox.TextChanged
        On Error Resume Next

        ' Val reads only the leading numeric part of the text, so "12abc" gives 12.
        xmontantAch = Val(MontantVenduTextBox.Text)
        ' An amount above the cash on hand is rejected. With 500 in the till, typing 600 resets
        ' the field to 0, which raises this handler again and is then accepted.
        If xmontantAch > xcaisse Then
            xmontantAch = 0
            MontantVenduTextBox.Text = 0
            Exit Sub
        End If
        Button1.Enabled = True
        ' Clearing passG keeps initV from resetting the form while this sale is in progress.
        passG = False
        ' For currencies whose ordre is 6, 7, 8 or 14, the product is divided by 100. For example,
        ' 250 at a rate of 3.5 gives 8.75 instead of 875.
        If xordre <> 6 And xordre <> 7 And xordre <> 8 And xordre <> 14 Then
            ContreValDHTextBox.Text = Val(MontantVenduTextBox.Text) * Val(CoursAppliquéTextBox.Text)
        Else
            ContreValDHTextBox.Text = Val(MontantVenduTextBox.Text) * Val(CoursAppliquéTextBox.Text) / 100
        End If
        ' The remaining cash is shown as the till minus the amount, for example 500 - 120 = 380.
        TReste.Text = xcaisse - xmontantAch
    End Sub

    Private Sub CoursAppliquéTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoursAppliquéTextBox.TextChanged
        ' The same formula is repeated because the rate can change without the amount changing,
        ' for example after a currency switch.
        If xordre <> 6 And xordre <> 7 And xordre <> 8 And xordre <> 14 Then
            ContreValDHTextBox.Text = Val(MontantVenduTextBox.Text) * Val(CoursAppliquéTextBox.Text)
        Else
            ContreValDHTextBox.Text = Val(MontantVenduTextBox.Text) * Val(CoursAppliquéTextBox.Text) / 100
        End If
    End Sub

    Private Sub CDevise_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDevise.SelectedIndexChanged
        ' Copying the selection into the text box triggers the devise lookup in
        ' NatureDeviseTextBox_TextChanged.
        NatureDeviseTextBox.Text = CDevise.Text
    End Sub

    Private Sub ContreValDHTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContreValDHTextBox.TextChanged
        ' xcontrvalDH keeps the parsed counter-value for use outside this form code. Button1 is
        ' enabled here for a positive value but is never disabled here.
        xcontrvalDH = Val(ContreValDHTextBox.Text)
        If Val(ContreValDHTextBox.Text) > 0 Then
            Button1.Enabled = True
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

    End Sub

    Private Sub CSIR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSIR.CheckedChanged

    End Sub

    Private Sub ClientTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientTextBox.TextChanged

    End Sub

    Private Sub LCLI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LCLI.TextChanged

    End Sub

    Private Sub TAdresse_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TAdresse.KeyPress

    End Sub

    Private Sub TAdresse_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAdresse.TextChanged

    End Sub

    Private Sub TDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDate.TextChanged

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

    End Sub
End Class
