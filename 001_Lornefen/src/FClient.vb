''' <summary>
''' Manages a client list for a sales database. On load, a typed Client table is filled and bound to
''' the grid, and the navigator's save button writes edits back. Two handlers use OleDb variables
''' and a connection declared outside this class: one copies each sale's client into Client when no
''' match exists, and the other totals a CNI's sales when Enter is pressed. Both reuse dts1 and
''' clear it first.
''' </summary>
Public Class FClient

    Private Sub ClientBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the cell being edited first, so UpdateAll sees that pending
        ' change.
        Me.Validate()
        Me.ClientBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)

    End Sub

    Private Sub FClient_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClientTableAdapter.Fill(Me.ChangeGDataSet.Client)
        Me.ClientDataGridView.DataSource = Me.ClientBindingSource

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        sql = "select * from Vente "
        dts.Clear()
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Vente")
        dtt = dts.Tables("Vente")
        nb = dtt.Rows.Count

        sql = "select * from Client "
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Client")
        dtt1 = dts1.Tables("Client")
        nb1 = dtt1.Rows.Count
        ' From here, a statement that fails, such as reading a missing field, is skipped and
        ' execution goes on with the next line.
        On Error Resume Next
        For i As Object = 0 To nb - 1
            xnom = ""
            xpiece = ""
            xCIN = ""
            xnom = dtt.Rows(i).Item("Client")
            xpiece = dtt.Rows(i).Item("Pièce")
            xCIN = dtt.Rows(i).Item("CNI")

            xadresse = dtt.Rows(i).Item("Adresse")
            xmontant = dtt.Rows(i).Item("ContreValDH")
            trouve = False

            ' A client matches only when name, CNI and passport all equal the sale's values; CNI
            ' and passport are compared as strings.
            For j As Object = 0 To dtt1.Rows.Count - 1
                If dtt1.Rows(j).Item("Nom") = xnom And dtt1.Rows(j).Item("CNI").ToString() = xCIN.ToString() And dtt1.Rows(j).Item("Passport").ToString() = xpiece.ToString() Then
                    trouve = True
                    Exit For
                End If
            Next

            If trouve = False Then
                dtr = dts1.Tables("Client").NewRow
                dtr.Item("Nom") = xnom
                dtr.Item("CNI") = xCIN
                dtr("Passport") = xpiece
                dtr("Adresse") = xadresse
                dtr("MDot") = xmontant

                ' Each new row is saved at once to dtt1, the table this loop scans. A later sale
                ' for the same client then finds it, and no duplicate is added.
                dts1.Tables("Client").Rows.Add(dtr)
                cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
                dta1.Update(dts1, "Client")
            End If
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The form is hidden, not closed, so this instance and its loaded data remain.
        Me.Hide()
        FMenu.Show()
    End Sub


    Private Sub TextBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TCIN.KeyPress
        xCIN = UCase(TCIN.Text)
        ' The total is computed only on Enter with a non-empty CNI. Any other key clears the shown
        ' amount.
        If xCIN <> "" And e.KeyChar = Chr(13) Then ' the key pressed is Enter
            sql = "select * from Vente where UCase(CNI)= ?"
            dts1.Clear()
            cmd1 = New OleDb.OleDbCommand(sql)
            cmd1.Parameters.AddWithValue("CNI", xCIN)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Vente")
            dtt1 = dts1.Tables("Vente")
            nb1 = dtt1.Rows.Count

            On Error Resume Next
            xmontant = 0
            ' The amounts of matching rows are summed, for example sales of 100 and 250 give 350.
            ' Rows with a null CNI are skipped.
            For j As Object = 0 To nb1 - 1
                If (Not IsDBNull(dtt1.Rows(j).Item("CNI"))) And UCase(dtt1.Rows(j).Item("CNI")) = xCIN Then
                    xmontant = xmontant + dtt1.Rows(j).Item("ContreValDH")

                End If
            Next
            TMontant.Text = xmontant
        Else
            TMontant.Text = ""

        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TCIN.TextChanged

    End Sub
End Class
