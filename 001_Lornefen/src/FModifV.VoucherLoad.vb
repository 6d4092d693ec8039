' On each activation the form shows the voucher number in TextBox2's label and deletes every row
' of the tmpvente table. When passG is True it also clears tmpvente again, loads the vente rows
' whose NumBT equals xnbon into the TABT and tabvente arrays, and rebinds the sales grid. It then
' resets the entry controls and the shared x-prefixed fields to their default entry mode.
' Everything runs through the shared connection cnx and the dts, dts1 and dts2 data sets.
Imports System.Data.OleDb
Partial Public Class FModifV
    Inherits System.Windows.Forms.Form

    ' Text of TextBox2 before the voucher number is appended.
    Private libelleTextBox2 As String

    Private Sub FVente_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' The original label is kept only on first activation, so label "Bon" with numbon 12 stays
        ' "Bon: 12" on later activations instead of becoming "Bon: 12: 12".
        If libelleTextBox2 Is Nothing Then libelleTextBox2 = TextBox2.Text
        TextBox2.Text = libelleTextBox2 + ": " & numbon
        TDate.Text = Now

        Me.DeviseTableAdapter.Fill(Me.ChangeGDataSet.devise)

        FMenu.TmpV()

        sql = "select * from tmpvente order by ordre"
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "tmpvente")
        dtt = dts.Tables("tmpvente")
        nb = dtt.Rows.Count

        For i = 0 To nb - 1
            ' Delete only marks each row as Deleted, so indexes stay valid through the loop and
            ' Update then sends one DELETE per marked row.
            dtt.Rows(i).Delete()
        Next i
        ' The command builder derives the DELETE statement from the adapter's select, which needs
        ' the table to expose a primary key or unique column.
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "Tmpvente")


        If passG = True Then
            FMenu.TmpV()

            sql = "select * from tmpvente order by ordre"
            cmd = New OleDbCommand(sql)
            dta = New OleDbDataAdapter(cmd)
            cmd.Connection = cnx
            dta.Fill(dts, "tmpvente")

            dtt = dts.Tables("tmpvente")
            nb = dtt.Rows.Count

            For i = 0 To nb - 1
                dtt.Rows(i).Delete()
            Next i
            cmdb = New OleDbCommandBuilder(dta)
            dta.Update(dts, "Tmpvente")

            For j = 1 To 38
            Next j
            sql = "select * from vente  where NumBT=?"


            dts2.Clear()
            cmd2 = New OleDbCommand(sql)
            ' OleDb binds ? placeholders by position, so the "@NumBT" name is only a label, and
            ' the value is passed as a string.
            cmd2.Parameters.AddWithValue("@NumBT", CStr(xnbon))
            dta2 = New OleDbDataAdapter(cmd2)
            cmd2.Connection = cnx
            dta2.Fill(dts2, "vente")
            dtt2 = dts2.Tables("vente")
            nb1 = dtt2.Rows.Count - 1
            ' ReDim without Preserve discards earlier contents; tabvente's second index runs 0 to
            ' 38.
            ReDim TABT(1, 1) : ReDim tabvente(nb1, 38)

            For i = 0 To nb1 - 1
                TABT(0, 0) = dtt2.Rows(0)("Ordre")
                TABT(0, 1) = dtt2.Rows(0)("MontantVendu")
                TABT(1, 0) = dtt2.Rows(1)("Ordre")
                TABT(1, 1) = dtt2.Rows(1)("MontantVendu")
                For j = 1 To 38
                    ' Columns are copied by position, so vente's column order decides which field
                    ' lands in each slot.
                    tabvente(i, j) = dtt2.Rows(i)(j)
                Next j
            Next i


            sql = "select * from Nbre"
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx

            dts1.Clear()

            dta1.Fill(dts1, "Nbre")
            dtt1 = dts1.Tables("Nbre")
            dts1.Clear()
            dts2.Clear()

            nb1 = dtt.Rows.Count


            Button1.Enabled = False
            TextBox1.Text = xnbon
            Timer1.Enabled = True

            TDate.Text = Now
            RB1.Checked = True


            Me.DeviseBindingSource.Sort = "Ordre"
            Me.VenteBindingSource.Sort = "Heure"

            Me.VenteDataGridView.Update()
            Me.VenteDataGridView.DataSource = Nothing
            ' Setting DataSource to Nothing and then back forces the grid to rebuild its rows from
            ' the Heure-sorted binding source.
            Me.VenteDataGridView.DataSource = Me.VenteBindingSource
            Me.VenteDataGridView.Refresh()


            ' Moving first then last leaves the current position on the latest row by Heure.
            VenteBindingSource.MoveFirst()
            VenteBindingSource.MoveLast()
            VenteDataGridView.Refresh()
            Button1.Enabled = False
            Button2.Enabled = False
            NatureDeviseTextBox.Text = ""
            NumBorderauTextBox.Text = numbon
            MontantVenduTextBox.Text = ""
            CoursAppliquéTextBox.Text = ""
            ContreValDHTextBox.Text = ""
            ' The default entry mode is passport identity and EUR currency, matching the radio
            ' buttons checked just below.
            xnid = "PASS"
            xcodeD = "EUR"
            RMR.Checked = True
            RDotT.Checked = True
            RPass.Checked = True


            Button2.Visible = False
            TPays.Text = ""


            xnbre = 0
            totD = 0
            xnbre = 0
            nb3 = 0
            xdotation = "Dotation touristique"

            Gpays.Visible = False
            xcedant = "MR"
            xcodDot = 301
            xCND = 1
            xrachat = "N"
            xmineur = "N"

            CMineur.Checked = False
            TAdresse.Text = ""
            ClientTextBox.Text = ""
            TPass.Text = ""
            TCNI.Text = ""

            ' Clearing saisie and Ligne starts the next entry from an empty line.
            saisie = False
            Ligne = 0

            RB1.Checked = True
        End If

    End Sub
End Class
