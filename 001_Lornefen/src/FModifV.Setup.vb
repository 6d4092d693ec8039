' Edits a currency sale record. On load it fills the typed dataset and loads the currency and
' country combo boxes through the shared connection. NatureDeviseTextBox_TextChanged looks up the
' chosen currency's customer purchase rate, code and order. The amount and rate handlers then
' recompute the dirham counter-value from those values. State passes between handlers through
' shared variables such as sql, dts1, dtt1, nb1, xcours and xordre, so xordre must be set before
' an amount is typed for the right formula to apply.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.IO.FileStream

Partial Public Class FModifV
    Inherits System.Windows.Forms.Form

    Private Sub FVente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.VenteTableAdapter.Fill(Me.ChangeGDataSet.Vente)
        Me.DeviseTableAdapter.Fill(Me.ChangeGDataSet.devise)
        ' passG is True right after loading and is set False by the amount handler once an amount
        ' is typed.
        passG = True
        sql = "select * from devise order by ordre"
        ' Clearing dts1 before each Fill stops rows from an earlier query being added to again,
        ' because the same dataset is reused for devise and Pays.
        dts1.Clear()
        cmd1 = New Data.OleDb.OleDbCommand(sql)
        dta1 = New Data.OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "devise")
        dtt1 = dts1.Tables("devise")
        nb1 = dtt1.Rows.Count ' nbre d'enregistrement
        For i As Object = 0 To nb1 - 1

            ' Currencies whose ordre is 20 are left out of the selectable list.
            If dtt1.Rows(i).Item("ordre") <> 20 Then
                CDevise.Items.Add(dtt1.Rows(i).Item("Devise"))
            End If
        Next
        sql = "select * from Pays order by pays"
        dts1.Clear()
        cmd1 = New Data.OleDb.OleDbCommand(sql)
        dta1 = New Data.OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Pays")
        dtt1 = dts1.Tables("Pays")
        nb1 = dtt1.Rows.Count ' nbre d'enregistrement
        For j As Object = 0 To nb1 - 1

            CPays.Items.Add(dtt1.Rows(j).Item("pays"))
        Next
    End Sub

    Private Sub DeviseBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeviseBindingNavigatorSaveItem.Click

        ' The order matters: Validate commits the focused control's edit, EndEdit pushes the
        ' pending row edit into the dataset, and only then does UpdateAll write the changed tables
        ' back.
        Me.Validate()
        Me.DeviseBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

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

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CoursAppliquéTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub NatureDeviseTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The devise table is queried again on every text change, so rate edits made elsewhere are
        ' picked up. Errors are skipped silently.
        On Error Resume Next

        sql = "select * from devise order by ordre"
        dts1.Clear()
        cmd1 = New Data.OleDb.OleDbCommand(sql)
        dta1 = New Data.OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "devise")
        dtt1 = dts1.Tables("devise")
        nb1 = dtt1.Rows.Count ' nbre d'enregistrement
        xdevise = NatureDeviseTextBox.Text
        For i As Object = 0 To nb1
            ' The first row whose Devise equals the typed name supplies the rate, code and order.
            ' If no row matches, all three keep their previous values.
            If dtt1.Rows(i).Item("Devise") = xdevise Then
                xcours = dtt1.Rows(i).Item("AchatClientèle")
                xcodeD = dtt1.Rows(i).Item("Code")
                xordre = dtt1.Rows(i).Item("Ordre")          '06/08/2012
                Exit For
            End If
        Next
        ' The rate is written into the rate box, which in turn fires the rate handler below and
        ' recomputes the counter-value.
        CoursAppliquéTextBox.Text = xcours
    End Sub

    Private Sub CDevise_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer1_Tick1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The clock box is refreshed on each timer tick with the current date and time.
        TDate.Text = Now
    End Sub

    Private Sub MontantVenduTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MontantVenduTextBox.TextChanged
        On Error Resume Next

        '08/08/2012
        xmontantAch = Val(MontantVenduTextBox.Text)
        Button1.Enabled = True
        passG = False
        ' Orders 6, 7 and 8 have their product divided by 100. For example, amount 100 at rate
        ' 10.5 gives 1050 normally, but 10.5 for those orders.
        If xordre <> 6 And xordre <> 7 And xordre <> 8 Then
            ContreValDHTextBox.Text = Val(MontantVenduTextBox.Text) * Val(CoursAppliquéTextBox.Text)

        Else
            ContreValDHTextBox.Text = Val(MontantVenduTextBox.Text) * Val(CoursAppliquéTextBox.Text) / 100
        End If
        ' The remainder is xcaisse minus the amount. For example, 5000 minus 1200 shows 3800.
        TReste.Text = xcaisse - xmontantAch ' 02/08/2012
    End Sub

    Private Sub CoursAppliquéTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoursAppliquéTextBox.TextChanged
        ' This uses the same formula as the amount handler, so changing either the amount or the
        ' rate keeps the counter-value in step.
        If xordre <> 6 And xordre <> 7 And xordre <> 8 Then
            ContreValDHTextBox.Text = Val(MontantVenduTextBox.Text) * Val(CoursAppliquéTextBox.Text)
        Else
            ContreValDHTextBox.Text = Val(MontantVenduTextBox.Text) * Val(CoursAppliquéTextBox.Text) / 100
        End If
    End Sub

    Private Sub CDevise_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDevise.SelectedIndexChanged
        NatureDeviseTextBox.Text = CDevise.Text
    End Sub

    Private Sub ContreValDHTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContreValDHTextBox.TextChanged
        xcontrvalDH = Val(ContreValDHTextBox.Text)
        ' Button1 is enabled only for a positive counter-value, and this handler never disables it
        ' again.
        If Val(ContreValDHTextBox.Text) > 0 Then Button1.Enabled = True
    End Sub
End Class
