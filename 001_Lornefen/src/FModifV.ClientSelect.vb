' Fills a client form from a selected passport and checks two inputs. A selection reloads the
' whole Client table over the connection cnx into the form's shared fields. It then copies the
' first row whose passport matches into form-level variables and text boxes. Key filtering limits
' what TCNI accepts, and two radio buttons set xdotation and xCND.
Imports System.Data.OleDb
Partial Public Class FModifV
    Inherits System.Windows.Forms.Form

    Private Sub ListClient_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListClient.SelectedIndexChanged
        ' Errors are swallowed; empty fields are read as blank text.
        On Error Resume Next
        If ListClient.SelectedItem Is Nothing Then Exit Sub
        Dim v
        sql = "select * from Client "
        ' Clearing first stops the previous selection's rows from building up in the "client"
        ' table when Fill runs again.
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "client")
        dtt1 = dts1.Tables("client")
        nb1 = dtt1.Rows.Count
        ' The selected item is compared as text against each row's Passport value.
        xpass = ListClient.SelectedItem
        For v = 0 To nb1 - 1
            ' Exact match on the passport. The first row that matches wins.
            If dtt1.Rows(v).Item("Passport").ToString() = xpass Then
                xCIN = dtt1.Rows(v).Item("CNI").ToString()
                xnom = dtt1.Rows(v).Item("nom").ToString()
                xdot = dtt1.Rows(v).Item("Mdot").ToString()
                xadresseC = dtt1.Rows(v).Item("Adresse").ToString()
                TPass.Text = xpass
                TCNI.Text = xCIN
                ClientTextBox.Text = xnom
                TAdresse.Text = xadresseC
                TMDot.Text = xdot
                Exit For
            End If
        Next
    End Sub

    Private Sub TCNI_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TCNI.KeyDown
        ' The first two characters must be non-digits and the rest digits. Top-row digit keys
        ' (codes 48 to 57) and keypad digit keys count as digits here.
        If ((e.KeyCode >= 48 And e.KeyCode <= 57) Or (e.KeyCode >= Keys.NumPad0 And e.KeyCode <= Keys.NumPad9)) And Len(TCNI.Text) <= 1 Then e.SuppressKeyPress = True
        ' For example, with TCNI holding "AB", typing C is blocked and 5 is accepted; with only
        ' "A", 5 is blocked.
        If (e.KeyCode < 48 Or e.KeyCode > 57) And (e.KeyCode < Keys.NumPad0 Or e.KeyCode > Keys.NumPad9) And Len(TCNI.Text) > 1 Then e.SuppressKeyPress = True
        ' Backspace overrides both rules above, so the text can always be shortened.
        If e.KeyCode = Keys.Back Then e.SuppressKeyPress = False
    End Sub
  
    Private Sub TCNI_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TCNI.TextChanged

    End Sub
    ''' <summary>
    ''' The handler runs when the button becomes checked and also when it is cleared, since Checked
    ''' is never tested.
    ''' </summary>
    Private Sub RMission_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RMission.CheckedChanged
        xdotation = "Mission et Stage"
        xCND = 3
    End Sub

    Private Sub RDepartS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RDepartS.CheckedChanged
        xdotation = "Départ Scolarité"
        xCND = 2
    End Sub

    Private Sub NumBorderauTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumBorderauTextBox.TextChanged

    End Sub

End Class
