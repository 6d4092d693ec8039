Imports System.Data.OleDb
Partial Public Class FModifV
    Inherits System.Windows.Forms.Form

    Private Sub ListClient_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListClient.SelectedIndexChanged
        ' Errors are swallowed, so a failing field read leaves the boxes after it holding the
        ' previous client's values.
        On Error Resume Next
        Dim v
        sql = "select * from Client "
        ' Fill appends rows, so the table is emptied first to keep one copy of each client.
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "client")
        dtt1 = dts1.Tables("client")
        nb1 = dtt1.Rows.Count
        xpass = ListClient.SelectedItem
        For v = 0 To nb1 - 1
            ' Prefix match: selecting "AB12" also matches a stored passport "AB123". The first row
            ' that matches wins.
            If Mid(dtt1.Rows(v).Item("Passport"), 1, Len(xpass)) = xpass Then
                xCIN = dtt1.Rows(v).Item("CNI")
                xnom = dtt1.Rows(v).Item("nom")
                xdot = dtt1.Rows(v).Item("Mdot")
                xadresseC = dtt1.Rows(v).Item("Adresse")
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
        ' The first two characters must be non-digits and the rest digits. Only top-row digit keys
        ' (codes 48 to 57) count as digits here.
        If e.KeyCode >= 48 And e.KeyCode <= 57 And Len(TCNI.Text) <= 1 Then e.SuppressKeyPress = True
        If (e.KeyCode < 48 Or e.KeyCode > 57) And Len(TCNI.Text) > 1 Then e.SuppressKeyPress = True
        ' Backspace is always allowed, even when a rule above suppressed it.
        If e.KeyCode = Keys.Back Then e.SuppressKeyPress = False
    End Sub
  
    Private Sub TCNI_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TCNI.TextChanged

    End Sub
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
