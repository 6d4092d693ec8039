''' <summary>
''' Lets the user pick a user name from the utilisat table, passes it to FInitier through the shared
''' xutilis variable, and edits and saves that table through a bound grid.
''' </summary>
Public Class FUtilis


    Private Sub UtilisatBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub FUtilis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        connect17()
        Me.UtilisatTableAdapter.Fill(Me.ChangeGDataSet.utilisat)
        Me.UtilisatDataGridView.DataSource = Me.UtilisatBindingSource
        sql = "select * from utilisat "
        ' Clearing the shared dataset first stops a second load of this form from appending
        ' duplicate rows.
        dts.Clear()
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "utilisat")
        dtt = dts.Tables("utilisat")
        nb1 = dtt.Rows.Count

        ComboBox1.Items.Clear()
        ' Errors are skipped from here on, so an empty table leaves TextBox1 as it was, and the
        ' loop then runs zero times because nb1 is 0.
        On Error Resume Next
        TextBox1.Text = dtt.Rows(0)("Utilisat")
        For j As Object = 0 To nb1 - 1
            ComboBox1.Items.Add(dtt.Rows(j)("Utilisat"))
        Next

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        TextBox1.Text = Me.ComboBox1.Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An empty text box blocks moving on, so xutilis only receives a non-empty name.
        If TextBox1.Text <> "" Then
            xutilis = TextBox1.Text
            Me.Hide()
            FInitier.Show()
        Else
            MsgBox("Choisir un utilisateur !!")
        End If
    End Sub

    Private Sub UtilisatBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UtilisatBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push any pending cell edit into ChangeGDataSet, so UpdateAll writes
        ' it too.
        Me.Validate()
        Me.UtilisatBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)

    End Sub

    Private Sub UtilisatDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles UtilisatDataGridView.CellContentClick

    End Sub

    Private Sub UtilisatDataGridView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles UtilisatDataGridView.MouseDown

    End Sub
End Class
