''' <summary>
''' Lets the user edit the Vente table through a bound form. Loading fills the dataset's Vente
''' table, and the save button writes pending edits back. Pressing Enter in TextBox1 moves the
''' current record to the row whose NumBorderau matches the typed number.
''' </summary>
Public Class FMODVNT

    Private Sub VenteBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VenteBindingNavigatorSaveItem.Click
        ' Validate and EndEdit run before UpdateAll so that edits still held by the control and
        ' the current row are saved too.
        Me.Validate()
        Me.VenteBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)


    End Sub

    Private Sub FMODVNT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.VenteTableAdapter.Fill(Me.ChangeGDataSet.Vente)

    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If e.KeyChar = Chr(13) And TextBox1.Text <> "" Then
            MsgBox("ok")
            ' Val reads the leading number, so "12abc" gives 12 and non-numeric text gives 0.
            nbre = Val(TextBox1.Text)
            connect17()

            sql = "select * from vente "
            dts1.Clear()
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "vente")
            dtt1 = dts1.Tables("vente")
            nb = dtt1.Rows.Count
            For i As Object = 0 To nb - 1
                ' Only the first matching row is used. If BindingSource.Find misses and returns
                ' -1, the position stays where it was.
                If dtt1.Rows(i).Item("NumBorderau") = nbre Then
                    Dim pos As Integer = Me.VenteBindingSource.Find("NumBorderau", dtt1.Rows(i).Item("NumBorderau"))
                    If pos >= 0 Then Me.VenteBindingSource.Position = pos
                    Exit For
                End If
            Next
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

End Class
