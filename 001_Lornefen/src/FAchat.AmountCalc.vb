' Recomputes the counter-value field whenever the bought amount or the applied rate changes, and
' stores the parsed figures in the fields xmontantAch and xcontrvalDH. Editing the counter-value
' then re-reads it and enables Button1.
Partial Public Class FAchat
    Inherits System.Windows.Forms.Form

    Private Sub MontantAchetéTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MontantAchetéTextBox.TextChanged
        On Error Resume Next
        xmontantAch = Val(MontantAchetéTextBox.Text)
        Button1.Enabled = True
        passG = False
        ' With xordre 6, 7, 8 or 14 the product is divided by 100. For example, 500 × 10.5 gives
        ' 5250, or 52.5 for those orders.
        If xordre <> 6 And xordre <> 7 And xordre <> 8 And xordre <> 14 Then
            ContreValDHTextBox.Text = (Val(MontantAchetéTextBox.Text) * Val(CoursAppliquéTextBox.Text))
        Else
            ContreValDHTextBox.Text = (Val(MontantAchetéTextBox.Text) * Val(CoursAppliquéTextBox.Text)) / 100
        End If

    End Sub

    Private Sub CoursAppliquéTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoursAppliquéTextBox.TextChanged
        ' Repeats the amount-change formula so a rate edit gives the same result.
        If xordre <> 6 And xordre <> 7 And xordre <> 8 And xordre <> 14 Then
            ContreValDHTextBox.Text = (Val(MontantAchetéTextBox.Text) * Val(CoursAppliquéTextBox.Text))

        Else
            ContreValDHTextBox.Text = (Val(MontantAchetéTextBox.Text) * Val(CoursAppliquéTextBox.Text)) / 100
        End If

    End Sub

    Private Sub CDevise_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDevise.SelectedIndexChanged
        NatureDeviseTextBox.Text = CDevise.Text
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub ContreValDHTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContreValDHTextBox.TextChanged

        ' Val only accepts "." as a decimal mark, so the culture's separator in the formatted
        ' product is swapped first.
        xcontrvalDH = Val(ContreValDHTextBox.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator, "."))

        ' A zero or negative value leaves Button1 as it was rather than disabling it.
        If Val(ContreValDHTextBox.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator, ".")) > 0 Then
            Button1.Enabled = True
        End If

    End Sub

End Class
