' Records and reprints sale slips through shared datasets, adapters and variables declared outside
' this form, not through state of its own. Saving copies the pending sale rows from the shared
' table dtt into vente, stores the slip counter, moves each sold amount and its counter-value
' through the Devise balances, and replaces the customer row. It then prints according to defImp
' and resets with initV. Reprinting rebuilds tmpvente from the vente rows of one slip number and
' prints through similar defImp choices. The other handlers load the chosen currency's rates into
' the form or store option choices in shared variables.
Partial Public Class FVente
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each of these three radio buttons writes its own code into xnid when it becomes checked.
    ''' </summary>
    Friend WithEvents RCIM As System.Windows.Forms.RadioButton
    Friend WithEvents RCNI As System.Windows.Forms.RadioButton
    Friend WithEvents RPass As System.Windows.Forms.RadioButton
    Friend WithEvents VenteBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' After a save this grid is unbound and rebound to VenteBindingSource so it shows the data
    ''' left by initV.
    ''' </summary>
    Friend WithEvents VenteDataGridView As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Written into row 0 of the Nbre table, column nvente, on each save; its value is set outside
    ''' this file.
    ''' </summary>
    Public NumbonV As Integer

    ''' <summary>
    ''' Saves in a fixed order: sale rows, counter, currency balances, customer, then printing. Each
    ''' step clears dts1 and rebuilds cmd1 and dta1, so no earlier table reaches the next Update.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        sql = "select * from vente"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "vente")
        dtt1 = dts1.Tables("vente")
        nb = dtt1.Rows.Count
        Dim i, j As Integer
        Dim r, rc As Object

        ' Copies the first nb3 rows of dtt, both filled before this runs, by column position 1 to
        ' 39, skipping column 0. Both tables need matching order at those positions, and nb3 above
        ' dtt's row count makes Rows(r) throw.
        For r = 0 To nb3 - 1
            dtr1 = dts1.Tables("vente").NewRow
            For j = 1 To 39
                dtr1.Item(j) = dtt.Rows(r).Item(j)
            Next
            dts1.Tables("vente").Rows.Add(dtr1)
        Next
        ' The command builder derives the INSERT for the added rows from the select; without it
        ' Update has no insert command.
        cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "vente")

        dts1.Clear()
        sql = "select * from Nbre"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Nbre")
        dtt1 = dts1.Tables("Nbre")

        ' Only row 0 is written, so Nbre needs at least one row or this line throws.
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
        Dim k, L As Integer
        ' Every sale row in dtt is applied to the currency rows whose Code equals its CodeD, and
        ' then to the row coded DH.
        For k = 0 To dtt.Rows.Count - 1
            For i = 0 To nb2 - 1
                If dtt1.Rows(i).Item("Code") = dtt.Rows(k).Item("CodeD") Then
                    ' Example: MontantVendu 100 takes VenteJ from 500 to 600 and Caisse from 2000
                    ' to 1900; the rate column then takes the applied rate.
                    dtt1.Rows(i).Item("VenteJ") = dtt1.Rows(i).Item("VenteJ") + dtt.Rows(k).Item("MontantVendu")
                    dtt1.Rows(i).Item("Caisse") = dtt1.Rows(i).Item("Caisse") - dtt.Rows(k).Item("MontantVendu")
                    If dtt1.Rows(i).Item("VenteClientèle") <> dtt.Rows(k).Item("CoursAppliqué") Then
                        dtt1.Rows(i).Item("VenteClientèle") = dtt.Rows(k).Item("CoursAppliqué")
                    End If

                End If
            Next
            For L = 0 To nb2 - 1
                If dtt1.Rows(L).Item("Code") = "DH" Then
                    ' Example: ContreValDH 1050 raises the DH Caisse from 10000 to 11050. The same
                    ' 1050 goes to Caisse1 when xutilis is "Caissier1", otherwise to Caisse2.
                    dtt1.Rows(L).Item("Caisse") = dtt1.Rows(L).Item("Caisse") + dtt.Rows(k).Item("ContreValDH")
                    If xutilis = "Caissier1" Then
                        dtt1.Rows(L)("Caisse1") = dtt1.Rows(L)("Caisse1") + dtt.Rows(k).Item("ContreValDH")
                    Else
                        dtt1.Rows(L)("Caisse2") = dtt1.Rows(L)("Caisse2") + dtt.Rows(k).Item("ContreValDH")
                    End If
                    CaisseU1 = dtt1.Rows(L)("Caisse1")
                    CaisseU2 = dtt1.Rows(L)("Caisse2")

                End If
            Next
            ' Update runs once per sale row; saved rows are accepted, so the next row's amounts
            ' add onto the stored totals.
            cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Devise")
        Next
        ' trouve is set before VentB22; an empty customer lookup below forces it to False.
        trouve = True


        VentB22()
        dts1.Clear()
        sql = "select * from Client where CNI=?"
        cmd1 = New OleDb.OleDbCommand(sql)
        ' OleDb binds parameters by position, so this value fills the single ? in the query.
        cmd1.Parameters.AddWithValue("CNI", Convert.ToString(xCIN))
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Client")
        dtt1 = dts1.Tables("Client")

        nb2 = dtt1.Rows.Count

        If nb2 = 0 Then trouve = False

        ' Deleting every row with this CNI and then inserting one leaves one current row. Mdot
        ' takes xcontrvalDH and is not added to the old value.
        If trouve Then

            For rc = 0 To nb2 - 1
                dtt1.Rows(rc).Delete()
            Next
            cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "client")
        End If

        ' A new customer row is inserted whether or not an earlier one existed.
        dtr1 = dts1.Tables("client").NewRow
        dtr1.Item("Nom") = xnom
        dtr1.Item("CNI") = xCIN
        dtr1.Item("Passport") = xpass
        dtr1.Item("Adresse") = xadresse
        dtr1.Item("Mdot") = xcontrvalDH
        dts1.Tables("client").Rows.Add(dtr1)
        cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "client")


        ImpDrct = False

        ' With defImp 0, ImpDrct is True and the form shown depends on defNbre; values outside 1
        ' to 4 show no form.
        If defImp = 0 Then
            ImpDrct = True
            If defNbre = 1 Then
                FPV.Show()
            End If
            If defNbre = 2 Then
                FPVP.Show()
            End If
            If defNbre = 3 Then
                FPVB1.Show()

            End If
            If defNbre = 4 Then
                FPVP1B.Show()
            End If
        End If
        ' Example: NbreB = 2 with CB2B checked calls ImpVente three times; defImp 1 calls it at
        ' most twice.
        If defImp = 2 Then
            ImpVente()

            If NbreB = 2 Then ImpVente()

            If CB2B.Checked Then ImpVente()


        End If


        If defImp = 3 Then
            FIV23.Show()
        End If
        If defImp = 4 Then
            ImpVente()
        End If

        If defImp = 1 Then
            ImpVente()
            If CB2B.Checked Then ImpVente()
        End If
        ' ImpDrct goes back to False so later printing does not inherit the direct mode.
        ImpDrct = False
        passG = True

        initV()
        ' Setting DataSource to Nothing first makes the grid rebuild its binding instead of
        ' keeping old rows.
        VenteDataGridView.DataSource = Nothing
        VenteDataGridView.DataSource = VenteBindingSource

        VenteDataGridView.Refresh()
    End Sub

    ''' <summary>
    ''' Only the button that becomes checked writes xnbre (1 here, 0 for RB1), because
    ''' CheckedChanged also fires on the one being unchecked.
    ''' </summary>
    Private Sub RB2_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB2.CheckedChanged

        If RB2.Checked Then xnbre = 1

    End Sub

    Private Sub RB1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB1.CheckedChanged
        If RB1.Checked Then xnbre = 0
    End Sub

    ''' <summary>
    ''' Reprints one slip: empties tmpvente, fills it from the vente rows with that slip number plus
    ''' establishment details, then prints.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        initV()
        Dim i, j As Integer
        Dim r As Object

        Dim numBord As Integer = 0
        rep = InputBox("Donnez le N° de Bordereau: ", "Impression")
        ' Val reads the leading number: "125" gives 125, while empty or non-numeric input gives 0
        ' and shows the message. A positive number with no vente rows still goes on to print.
        numBord = Val(rep)
        If numBord > 0 Then
            FMenu.tmpA()
            sql = "select * from tmpvente"
            dts.Clear()
            cmd = New OleDb.OleDbCommand(sql)
            dta = New OleDb.OleDbDataAdapter(cmd)
            cmd.Connection = cnx
            dta.Fill(dts, "tmpvente")
            dtt = dts.Tables("tmpvente")

            ' All earlier tmpvente rows are deleted and saved first, so the print source holds
            ' only this slip.
            If dtt.Rows.Count > 0 Then
                For i = 0 To dtt.Rows.Count - 1
                    dtt.Rows(i).Delete()
                Next
                cmdb = New OleDb.OleDbCommandBuilder(dta)
                dta.Update(dts, "tmpvente")
            End If
            ' numBord is an Integer, so only digits are joined into this query text.
            sql = "select * from vente WHERE NumBorderau=  " & numBord & ""
            dts1.Clear()
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "vente")
            dtt1 = dts1.Tables("vente")
            ' nb3 is also the row count that the save handler later uses.
            nb3 = dtt1.Rows.Count
            sql = "select * from tmpvente"
            dts.Clear()
            cmd = New OleDb.OleDbCommand(sql)
            dta = New OleDb.OleDbDataAdapter(cmd)
            cmd.Connection = cnx
            dta.Fill(dts, "tmpvente")
            dtt = dts.Tables("tmpvente")

            For r = 0 To nb3 - 1
                dtr = dts.Tables("tmpvente").NewRow
                dtr.Item("DateO") = dtt1.Rows(r).Item("DateO")
                dtr.Item("Heure") = dtt1.Rows(r).Item("Heure")
                dtr.Item("Ordre") = dtt1.Rows(r).Item("Ordre")
                dtr.Item("NatureDevise") = dtt1.Rows(r).Item("NatureDevise")
                dtr.Item("MontantVendu") = dtt1.Rows(r).Item("MontantVendu")
                dtr.Item("MontantAcheté") = dtt1.Rows(r).Item("MontantAcheté")

                dtr.Item("ContreValDH") = dtt1.Rows(r).Item("ContreValDH")
                dtr.Item("CoursAppliqué") = dtt1.Rows(r).Item("CoursAppliqué")
                dtr.Item("NumBorderau") = dtt1.Rows(r).Item("NumBorderau")
                dtr.Item("NumBT") = dtt1.Rows(r).Item("NumBT")
                dtr.Item("Autorite") = dtt1.Rows(r).Item("Autorite")
                dtr.Item("Client") = dtt1.Rows(r).Item("Client")

                dtr.Item("Pièce") = dtt1.Rows(r).Item("Pièce")
                dtr.Item("CNI") = dtt1.Rows(r).Item("CNI")
                dtr.Item("Adresse") = dtt1.Rows(r).Item("Adresse")

                dtr.Item("CodeD") = dtt1.Rows(r).Item("CodeD")
                dtr.Item("Cédants") = dtt1.Rows(r).Item("Cédants")
                dtr.Item("NatDotation") = dtt1.Rows(r).Item("NatDotation")
                dtr.Item("Lieu") = dtt1.Rows(r).Item("Lieu")

                ' Establishment details come from shared variables and are stamped on every copied
                ' row.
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
                dts.Tables("tmpvente").Rows.Add(dtr)
            Next
            cmdb = New OleDb.OleDbCommandBuilder(dta)
            dta.Update(dts, "tmpvente")

            ' One blank row is added and saved after the slip rows.
            dtr = dts.Tables("tmpvente").NewRow

            dts.Tables("tmpvente").Rows.Add(dtr)
            cmdb = New OleDb.OleDbCommandBuilder(dta)
            dta.Update(dts, "tmpvente")

            ImpDrct = False

            If defImp = 1 Then
                ImpVente()
                If CB2B.Checked Then ImpVente()
            End If
            If defImp = 2 Then
                ImpVente()
            End If


            If defImp = 0 Then
                ImpDrct = True

                If defNbre = 1 Then
                    FPV.Show()
                End If
                If defNbre = 2 Then
                    FPVP.Show()
                End If
                If defNbre = 3 Then
                    FPVB1.Show()

                End If
                If defNbre = 4 Then
                    FPVP1B.Show()
                End If
            End If
            ' defImp 3 and 4 show the same forms as defImp 0 but with ImpDrct False; defImp 5
            ' shows FPV24P instead.
            If defImp = 3 Then
                ImpDrct = False

                If defNbre = 1 Then
                    FPV.Show()
                End If
                If defNbre = 2 Then
                    FPVP.Show()
                End If
                If defNbre = 3 Then
                    FPVB1.Show()

                End If
                If defNbre = 4 Then
                    FPVP1B.Show()
                End If
            End If
            If defImp = 4 Then
                ImpDrct = False

                If defNbre = 1 Then
                    FPV.Show()
                End If
                If defNbre = 2 Then
                    FPVP.Show()
                End If
                If defNbre = 3 Then
                    FPVB1.Show()

                End If
                If defNbre = 4 Then
                    FPVP1B.Show()
                End If
            End If
            If defImp = 5 Then
                FPV24P.Show()
            End If
            ImpDrct = False
            ' dts is cleared so the next use of tmpvente starts from an empty dataset.
            dts.Clear()
            passG = True

            initV()

        Else

            ' Reached only when the entered number is not positive.
            MsgBox("Bordereau introuvable !!")
        End If
    End Sub

    ''' <summary>
    ''' Each text change reloads Devise and takes the rates, code, order and balance of the first
    ''' row whose Devise equals the text.
    ''' </summary>
    Private Sub NatureDeviseTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NatureDeviseTextBox.TextChanged
        Dim i As Object
        sql = "select * from devise order by ordre"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "devise")
        dtt1 = dts1.Tables("devise")

        nb1 = dtt1.Rows.Count
        xdevise = NatureDeviseTextBox.Text
        For i = 0 To nb1 - 1
            If dtt1.Rows(i).Item("Devise") = xdevise Then
                xcours = dtt1.Rows(i).Item("VenteClientèle")
                xcoursA = dtt1.Rows(i).Item("AchatClientèle")
                xcodeD = dtt1.Rows(i).Item("Code")
                xordre = dtt1.Rows(i).Item("Ordre")
                xcaisse = dtt1.Rows(i).Item("Caisse")
                ' The first match wins. If none matches, the shared values keep their earlier
                ' contents, and those values are what the boxes show.
                Exit For
            End If
        Next
        CoursAppliquéTextBox.Text = xcours
        TReste.Text = xcaisse

    End Sub

    Private Sub tmpventeDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Hiding instead of closing keeps this form and its fields for when it is shown again.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Hide()
        FMenu.Show()
    End Sub

    ''' <summary>
    ''' The guard lets only the newly checked identity button write xnid.
    ''' </summary>
    Private Sub RPass_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RPass.CheckedChanged
        If RPass.Checked Then
            xnid = "PASS"
        End If
    End Sub

    Private Sub RCNI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RCNI.CheckedChanged
        If RCNI.Checked Then
            xnid = "CNI"
        End If
    End Sub

    Private Sub RCIM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RCIM.CheckedChanged
        If RCIM.Checked Then
            xnid = "CIM"
        End If
    End Sub

    ''' <summary>
    ''' xrachat holds "O" or "N", and the TJRacha box and LJR label show only while the box is
    ''' checked.
    ''' </summary>
    Private Sub CRachat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRachat.CheckedChanged
        If CRachat.Checked = True Then
            xrachat = "O"
            TJRacha.Visible = True
            LJR.Visible = True
        Else
            xrachat = "N"
            TJRacha.Visible = False
            LJR.Visible = False
        End If
    End Sub

    Private Sub CMineur_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMineur.CheckedChanged
        If CMineur.Checked Then
            xmineur = "O"
        Else
            xmineur = "N"
        End If
    End Sub

    ''' <summary>
    ''' Runs on any change of check state, so xCND is set to 1 whether the button becomes checked or
    ''' unchecked.
    ''' </summary>
    Private Sub RDotT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RDotT.CheckedChanged
        xCND = 1
    End Sub

    ''' <summary>
    ''' Like RDotT, this writes on any change of state, setting xdotation and an xCND of 4.
    ''' </summary>
    Private Sub REmigre_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REmigre.CheckedChanged
        xdotation = "Emigration"
        xCND = 4
    End Sub

End Class
