' Converts a bought currency amount into a counter-value. Choosing a currency looks up its client
' buy rate and fills the applied-rate box. Changing the amount or the rate recomputes the
' counter-value, and a positive result enables Button1. The lookup stores the currency's code and
' order in form-level fields that the later steps read.
Imports System.Data.OleDb
Partial Public Class FModifA
    Inherits System.Windows.Forms.Form

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        TDate.Text = Now()
    End Sub

    Private Sub NatureDeviseTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NatureDeviseTextBox.TextChanged
        On Error Resume Next
        ' The table is reloaded on each text change, and dts1 is cleared first so that Fill does
        ' not add rows to the previous ones.
        sql = "select * from devise order by ordre"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "devise")
        dtt1 = dts1.Tables("devise")
        nb1 = dtt1.Rows.Count
        xdevise = NatureDeviseTextBox.Text

        ' The first row whose Devise matches the text wins; if none matches, xcours, xcodeD and
        ' xordre keep their old values.
        For v As Object = 0 To nb1 - 1
            If dtt1.Rows(v).Item("Devise") = xdevise Then
                xcours = dtt1.Rows(v).Item("AchatClientèle")
                xcodeD = dtt1.Rows(v).Item("Code")
                xordre = dtt1.Rows(v).Item("Ordre")
                Exit For
            End If
        Next

        ' Invariant culture writes a dot decimal, which Val reads. Setting this text also runs
        ' CoursAppliquéTextBox_TextChanged.
        CoursAppliquéTextBox.Text = Convert.ToString(xcours, System.Globalization.CultureInfo.InvariantCulture)
    End Sub

    Private Sub MontantAchetéTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MontantAchetéTextBox.TextChanged
        On Error Resume Next
        ' Val reads only the leading number, so text that is not numeric gives 0.
        xmontantAch = Val(MontantAchetéTextBox.Text)
        Button1.Enabled = True
        passG = False

        ' Orders 6, 7 and 8 quote the rate per 100 units: amount 200 at rate 10.5 gives 21, not
        ' 2100.
        If xordre <> 6 And xordre <> 7 And xordre <> 8 Then
            ContreValDHTextBox.Text = Val(MontantAchetéTextBox.Text) * Val(CoursAppliquéTextBox.Text)
        Else
            ContreValDHTextBox.Text = Val(MontantAchetéTextBox.Text) * Val(CoursAppliquéTextBox.Text) / 100
        End If
    End Sub

    Private Sub CoursAppliquéTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoursAppliquéTextBox.TextChanged
        If xordre <> 6 And xordre <> 7 And xordre <> 8 Then
            ContreValDHTextBox.Text = Val(MontantAchetéTextBox.Text) * Val(CoursAppliquéTextBox.Text)
        Else
            ContreValDHTextBox.Text = Val(MontantAchetéTextBox.Text) * Val(CoursAppliquéTextBox.Text) / 100
        End If
    End Sub

    Private Sub CDevise_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDevise.SelectedIndexChanged
        NatureDeviseTextBox.Text = CDevise.Text
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub ContreValDHTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContreValDHTextBox.TextChanged
        xcontrvalDH = Val(ContreValDHTextBox.Text)
        If Val(ContreValDHTextBox.Text) > 0 Then
            Button1.Enabled = True
        End If
    End Sub
End Class
