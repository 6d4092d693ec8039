' Fills the currency and country lists once when the form loads, then on each activation shows the
' voucher number and current date, reloads the bound tables and looks up purchase rows for that
' voucher. Both events reuse the shared fields sql, cmd1, dta1, dts1 and dtt1 for their queries.
' Load runs before the first activation, so passG is already True when the purchase lookup runs.
Imports System.Data.OleDb
Partial Public Class FModifA
    Inherits System.Windows.Forms.Form

    ' Text of TextBox2 before the voucher number is appended.
    Private libelleTextBox2 As String

    Private Sub FAchat_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Keeps the original label so later activations don't repeat the suffix, giving "Bon: 12"
        ' rather than "Bon: 12: 12".
        If libelleTextBox2 Is Nothing Then libelleTextBox2 = TextBox2.Text
        TextBox2.Text = libelleTextBox2 & ": " & numbon
        TDate.Text = Now
        TextBox1.Text = numbon
        Me.TmpachatTableAdapter.Fill(Me.ChangeGDataSet.Tmpachat)
        'ici la requete qui remplit le combo
        Me.DeviseTableAdapter.Fill(Me.ChangeGDataSet.devise)
        If passG = True Then
            sql = "select * from Achat where NumBorderau=?" & ""
            ' dts1 is shared with the load queries, so it is cleared to drop their leftover rows.
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            cmd1.Parameters.AddWithValue("?", numbon)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Achat")
            dtt1 = dts1.Tables("Achat")
            n1 = dtt1.Rows.Count
            ' When a voucher has several purchase rows, RB2 is selected and Button1 and Button2
            ' are shown but disabled.
            If n1 > 1 Then
                RB2.Checked = True
                Button1.Visible = True
                Button2.Visible = True

                Button1.Enabled = False
                Button2.Enabled = False
            End If
        Else
        End If

    End Sub
  

    Private Sub FAchat_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DeviseTableAdapter.Fill(Me.ChangeGDataSet.devise)
        Me.TmpachatTableAdapter.Fill(Me.ChangeGDataSet.Tmpachat)
        passG = True
        sql = "select * from devise order by ordre"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "devise")
        dtt1 = dts1.Tables("devise")
        nb1 = dtt1.Rows.Count
        For i As Object = 0 To nb1 - 1
            ' A currency whose ordre equals 20 is left out of CDevise.
            If dtt1.Rows(i)("ordre") <> 20 Then
                CDevise.Items.Add(dtt1.Rows(i)("Devise"))
            End If
        Next
        'Cpay
        sql = "select * from Pays order by pays"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Pays")
        dtt1 = dts1.Tables("Pays")
        nb1 = dtt1.Rows.Count
        For k As Object = 0 To nb1 - 1
            CPays.Items.Add(dtt1.Rows(k)("pays"))
        Next

    End Sub
  
    
    Private Sub MontantDeviseTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Val turns non-numeric text into 0, so "100" times "10.5" gives 1050, but "100" times
        ' "abc" gives 0.
        ContreValDHTextBox.Text = Val(MontantAchetéTextBox.Text) * Val(CoursAppliquéTextBox.Text)
    End Sub
End Class
