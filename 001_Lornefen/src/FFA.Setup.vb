' Sets up a currency purchase entry form. On load it fills the currency and country lists from the
' database. Each activation while passG is set runs initAch, which reloads the working tables,
' builds the next slip number from the Nbre counter and resets the fields. Picking a currency
' leads to a lookup of its rate and ordre. Amount or rate changes then recompute the
' counter-value. Queries share variables such as cmd1, dta1, dts1 and dtt1, so each query replaces
' the previous one's results; passG, set on load and cleared by typing an amount, stops
' activations from wiping an entry in progress.
Imports System.Data.OleDb

Partial Public Class FFA
    Inherits System.Windows.Forms.Form

    Public Sub initAch()
        If passG Then
            ' With On Error Resume Next, any failing step is skipped and the reset carries on.
            ' Examples are an Achat table with fewer than two rows, or an empty Nbre table.
            On Error Resume Next
            Defaut()
            FMenu.tmpA()
            sql = "select * from tmpachat order by ordre"
            cmd = New OleDbCommand(sql)
            dta = New OleDbDataAdapter(cmd)
            cmd.Connection = cnx
            dta.Fill(dts, "tmpachat")
            dtt = dts.Tables("tmpachat")
            nb1 = dtt.Rows.Count

            sql = "select * from Achat "
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Achat")
            dtt1 = dts1.Tables("Achat")
            n1 = dtt1.Rows.Count
            If dtt1.Rows(n1 - 1)("Numborderau") = dtt1.Rows(n1 - 2)("Numborderau") Then
            End If

            sql = "select * from Nbre"
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dts1.Clear()
            dta1.Fill(dts1, "Nbre")
            dtt1 = dts1.Tables("Nbre")
            ' The next slip number is the nachat value in the first Nbre row plus one.
            numbon = dtt1.Rows(0)("nachat")
            numbon = numbon + 1
            ' The number is zero-padded to five digits, prefixed with "A" and followed by "/" and
            ' the last two digits of the current year. For example, 42 gives "A00042/" plus those
            ' digits. A value of 100000 or more matches no branch, so NumBT keeps its previous
            ' content.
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
            If numbon >= 10000 And numbon < 100000 Then
                NumBT = "A" & numbon & "/" & Mid(Year(Today), 3, 2)
            End If
            NumBorderauTextBox.Text = NumBT
            Button1.Enabled = False
            TextBox1.Text = NumBT
            Timer1.Enabled = True
            TDate.Text = Now
            RB1.Checked = True
            DeviseBindingSource.Sort = "ordre"
            Me.AchatDataGridView.Refresh()
            Button1.Enabled = False
            Button2.Enabled = False

            ' Blanking the field first makes the next assignment always raise TextChanged, even if
            ' it already held "1 Euro". That handler then loads the default currency's rate and
            ' ordre.
            NatureDeviseTextBox.Text = ""
            NatureDeviseTextBox.Text = "1 Euro"
            ' The field ends with the bare counter value, while TextBox1 keeps the formatted slip
            ' number.
            NumBorderauTextBox.Text = numbon
            MontantAchetéTextBox.Text = ""

            GroupBox3.Visible = True
            TPays.Text = ""
            If defClient = "MR" Then
                RMR.Checked = True
            End If
            If defClient = "MRE" Then
                RMRE.Checked = True
                CPays.Text = defpays

                TPays.Text = defpays
            End If

            RAutre.Checked = True
            Button2.Visible = False
            Me.DeviseTableAdapter.Fill(Me.ChangeGDataSet.devise)

            xnbre = 0
            totD = 0
            xnbre = 0
            nb3 = 0

            xident = ""
            TIdentifiant.Text = ""
            CIdentifiant.Text = ""
            xadresse = ""
            PièceTextBox.Text = ""
            ClientTextBox.Text = ""
            TAdresseC.Text = ""
            CDevise.Text = ""
            TIdentifiant.Text = ""
            CIdentifiant.Text = ""
            Button1.Enabled = True
            RCais1.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Activated fires every time the form regains focus, so the reset repeats until passG is
    ''' cleared by typing an amount.
    ''' </summary>
    Private Sub FAchat_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        initAch()

    End Sub
    Private Sub FAchat_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.DeviseTableAdapter.Fill(Me.ChangeGDataSet.devise)
        ' Setting passG here makes the first activation after loading perform a full reset.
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
            ' Currencies whose ordre is 20 are not offered in the drop-down list.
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
        dts1.Clear()
        RCais1.Checked = True

    End Sub
    Private Sub MontantDeviseTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ContreValDHTextBox.Text = Val(MontantAchetéTextBox.Text) * Val(CoursAppliquéTextBox.Text)
    End Sub
    Sub connexion()
        Dim wb As New WebBrowser
        Dim inputBuyCurr

        wb.Visible = False
        wb.Navigate("https://fr.investing.com/currencies/eur-mad")

        WebBrowser1.Navigate("")
        WebBrowser1.Navigate("https://fr.investing.com/currencies/eur-mad")

        inputBuyCurr = CObj(wb.Document).forms(0)

        inputBuyCurr.submit()
        TextBox3.Text = inputBuyCurr
    End Sub

    ''' <summary>
    ''' Each tick refreshes the displayed current date and time.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        TDate.Text = Now
        Dim inputBuyCurr
        Dim imagSubmit As WebBrowser
    End Sub

    ''' <summary>
    ''' The devise table is requeried on every text change. The first row whose Devise equals the
    ''' text exactly supplies the rate, code and ordre. If no row matches, xcours, xcodeD and xordre
    ''' keep the values from the previous lookup.
    ''' </summary>
    Private Sub NatureDeviseTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NatureDeviseTextBox.TextChanged
        Dim i

        sql = "select * from devise order by ordre"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "devise")
        dtt1 = dts1.Tables("devise")
        nb1 = dtt1.Rows.Count
        xdevise = NatureDeviseTextBox.Text
        For i = 0 To nb1 - 1
            If dtt1.Rows(i)("Devise") = xdevise Then
                xcours = dtt1.Rows(i)("AchatClientèle")
                xcodeD = dtt1.Rows(i)("Code")
                xordre = dtt1.Rows(i)("Ordre")
                Exit For
            End If
        Next
        ' Setting the rate raises CoursAppliquéTextBox_TextChanged, which recomputes the
        ' counter-value with the new ordre.
        CoursAppliquéTextBox.Text = xcours
        TextBox2.Text = xordre
    End Sub

    Private Sub MontantAchetéTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MontantAchetéTextBox.KeyDown
        ' si la touche saisie est la touche décimale
        If e.KeyCode = Keys.Decimal Then
            'suppression d'affichage du caractère tapé
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub MontantAchetéTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MontantAchetéTextBox.KeyPress

    End Sub

    Private Sub MontantAchetéTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MontantAchetéTextBox.TextChanged
        On Error Resume Next
        ' Val reads leading digits with "." as the only decimal separator, so "12,5" reads as 12.
        ' Text with no leading digits reads as 0.
        xmontantAch = Val(MontantAchetéTextBox.Text)
        Button1.Enabled = True
        ' Clearing passG makes later activations skip initAch, so the entry being typed is kept.
        passG = False
        ' For ordre 6, 7, 8 and 14 the product is divided by 100. For example, amount 500 at rate
        ' 12.5 gives 6250 normally but 62.5 for those currencies.
        If (xordre <> 6 And xordre <> 7 And xordre <> 8 And xordre <> 14) Then
            ContreValDHTextBox.Text = Val(MontantAchetéTextBox.Text) * Val(CoursAppliquéTextBox.Text)
        Else
            ContreValDHTextBox.Text = Val(MontantAchetéTextBox.Text) * Val(CoursAppliquéTextBox.Text) / 100
        End If

    End Sub

    Private Sub CoursAppliquéTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CoursAppliquéTextBox.TextChanged
        ' The same rule as the amount handler applies, so editing either the amount or the rate
        ' gives the same counter-value.
        If (xordre <> 6 And xordre <> 7 And xordre <> 8 And xordre <> 14) Then
            ContreValDHTextBox.Text = Val(MontantAchetéTextBox.Text) * Val(CoursAppliquéTextBox.Text)
        Else
            ContreValDHTextBox.Text = Val(MontantAchetéTextBox.Text) * Val(CoursAppliquéTextBox.Text) / 100
        End If

    End Sub

    Private Sub CDevise_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CDevise.SelectedIndexChanged
        ' Copying the selection into NatureDeviseTextBox triggers the rate lookup in its
        ' TextChanged handler.
        NatureDeviseTextBox.Text = CDevise.Text
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub ContreValDHTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContreValDHTextBox.TextChanged
        xcontrvalDH = Val(ContreValDHTextBox.Text)
        ' Button1 is enabled once the counter-value is positive; this handler never disables it.
        If Val(ContreValDHTextBox.Text) > 0 Then Button1.Enabled = True
    End Sub
End Class
