' Looks up clients on the sale form by passport or by national identity number, fills the name,
' address, Mdot and CNI boxes from the Client table, and can rebuild that table from the recorded
' sales. The handlers share form-level state: the choi flag, the x-prefixed Object fields, and the
' command, adapter and dataset objects that each query clears and refills before use. Choosing a
' passport in ListClient sets choi to 3 when the list holds one entry, and a later TextChanged on
' TPass then re-reads that client; emptying TPass resets choi to 0 and clears the boxes. A CNI
' lookup first checks the ListeNoire table and stops there if the number is listed.
Partial Public Class FVente
    Inherits System.Windows.Forms.Form

    Friend WithEvents ListClient As System.Windows.Forms.ListBox
    Friend WithEvents TMDot As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Late-bound values of the client last read; choi is 0 after TPass is emptied, 1 after a list
    ''' click, and 3 when ListClient holds a single entry, which is what makes TPass_TextChanged
    ''' query again.
    ''' </summary>
    Dim xpass, xpass1, xdot, xadresseC, choi As Object
    ''' <summary>
    ''' Unless CPassE is checked, a main-row digit key (codes 48 to 57, Keys.D0 to Keys.D9) is
    ''' swallowed while the box is empty, so a passport cannot start with a digit; Backspace always
    ''' passes, and keypad digits have other codes and are not blocked.
    ''' </summary>
    Private Sub TPass_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TPass.KeyDown
        If Not CPassE.Checked Then
            If (e.KeyCode >= 48 And e.KeyCode <= 57) And Len(TPass.Text) < 1 Then ' 1
                e.SuppressKeyPress = True
            End If
            If (e.KeyCode < 48 Or e.KeyCode > 57) And Len(TPass.Text) > 1 Then ' 1
                e.SuppressKeyPress = False
            End If
            If e.KeyCode = Keys.Back Then e.SuppressKeyPress = False
        End If
    End Sub
    ''' <summary>
    ''' KeyPress runs before the typed character reaches Text, so the empty test sees the text as it
    ''' was before this key.
    ''' </summary>
    Private Sub TPass_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TPass.KeyPress

        If Len(TPass.Text) = 0 Then
            choi = 0

            ClientTextBox.Text = ""
            TAdresse.Text = ""
            TMDot.Text = ""
            TCNI.Text = ""

        End If
        ' From here a failing statement is skipped rather than raised, so a null column assigned
        ' to a text box leaves that box unchanged and the handler carries on.
        On Error Resume Next
        If TPass.Text <> "" And e.KeyChar = Chr(13) Then

            ' Rows come back in ascending Num order, so row nb1 - 1 is the client with the highest
            ' Num.
            sql = "select * from Client where Passport= ? ORDER BY Num"

            dts1.Clear()
            cmd1 = New OleDb.OleDbCommand(sql)
            cmd1.Parameters.AddWithValue("?", TPass.Text)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "client")
            dtt1 = dts1.Tables("client")
            nb1 = dtt1.Rows.Count()
            xpass = TPass.Text

            ListClient.Items.Clear()
            On Error Resume Next
            For i = 0 To nb1 - 1
                ' A row counts only when its upper-cased Passport equals the upper-cased typed
                ' text.
                If Not IsDBNull(dtt1.Rows(i).Item("Passport")) And UCase(dtt1.Rows(i).Item("Passport")) = UCase(xpass) Then
                    xCIN = dtt1.Rows(i).Item("CNI")
                    xnom = dtt1.Rows(i).Item("nom")

                    xdot = dtt1.Rows(i).Item("Mdot")
                    xadresseC = dtt1.Rows(i).Item("Adresse")


                    ' The locals take the first matching row but the boxes take the last row of
                    ' the result: with passport rows of Num 4, 9 and 12, the boxes show the Num 12
                    ' client. With no match the boxes keep their contents.
                    ClientTextBox.Text = dtt1.Rows(nb1 - 1).Item("nom")
                    TAdresse.Text = dtt1.Rows(nb1 - 1).Item("Adresse")
                    TMDot.Text = dtt1.Rows(nb1 - 1).Item("Mdot")
                    TCNI.Text = dtt1.Rows(nb1 - 1).Item("CNI")

                    Exit Sub
                End If
            Next

        End If
    End Sub
    Private Sub TPass_TabIndexChanged(sender As Object, e As System.EventArgs) Handles TPass.TabIndexChanged


    End Sub
    Private Sub TPass_TextChanged(sender As Object, e As System.EventArgs) Handles TPass.TextChanged
        If Len(TPass.Text) = 0 Then
            choi = 0

            ClientTextBox.Text = ""
            TAdresse.Text = ""
            TMDot.Text = ""
            TCNI.Text = ""

        End If
        ' choi is 3 only after a selection in a one-entry list, so the passport used is the chosen
        ' item in xpass1, not the typed text, and the boxes are filled only when exactly one
        ' client has it.
        If (choi = 3) Then
            dts1.Clear()
            sql = "select * from Client where Passport=  ?"
            cmd1 = New OleDb.OleDbCommand(sql)
            cmd1.Parameters.AddWithValue("?", "" & xpass1)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "client")
            dtt1 = dts1.Tables("client")
            nb1 = dtt1.Rows.Count()

            If dtt1.Rows.Count = 1 Then
                xCIN = ""
                xnom = ""
                xadresseC = ""
                If Not IsDBNull(dtt1.Rows(0).Item("CNI")) Then xCIN = dtt1.Rows(0).Item("CNI")
                xnom = dtt1.Rows(0).Item("Nom")
                xdot = dtt1.Rows(0).Item("Mdot")
                xadresseC = dtt1.Rows(0).Item("Adresse")

                ' Writing TPass.Text from inside its own TextChanged handler can enter this
                ' handler again while choi is still 3.
                TPass.Text = xpass1
                TCNI.Text = xCIN
                ' CMineur is ticked exactly when the client has no CNI, a null CNI having been
                ' turned into the empty string above.
                CMineur.Checked = (xCIN = "")

                ClientTextBox.Text = xnom
                TAdresse.Text = xadresseC
                TMDot.Text = xdot

            End If
        End If
    End Sub
    Private Sub ListClient_ChangeUICues(sender As Object, e As System.Windows.Forms.UICuesEventArgs) Handles ListClient.ChangeUICues

    End Sub
    ''' <summary>
    ''' A double click only marks a list choice; the client is loaded by the selection handler.
    ''' </summary>
    Private Sub ListClient_DoubleClick(sender As Object, e As System.EventArgs) Handles ListClient.DoubleClick
        choi = 1

    End Sub
    Private Sub ListClient_RightToLeftChanged(sender As Object, e As System.EventArgs) Handles ListClient.RightToLeftChanged
    End Sub
    ''' <summary>
    ''' Loads the client whose passport equals the chosen item; with exactly one match the list is
    ''' cut down to that passport, leaving one entry so the next selection gives choi 3. With zero
    ''' or several matches the boxes are left alone.
    ''' </summary>
    Private Sub ListClient_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ListClient.SelectedIndexChanged
        choi = 1
        If (ListClient.Items.Count = 1) Then
            choi = 3
        End If

        ' SelectedItem is Nothing when no item is selected, and "" & Nothing passes the empty
        ' string as the parameter.
        xpass1 = ListClient.SelectedItem
        sql = "select * from Client where Passport=  ?"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        cmd1.Parameters.AddWithValue("?", "" & xpass1)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "client")
        dtt1 = dts1.Tables("client")

        nb1 = dtt1.Rows.Count()
        If dtt1.Rows.Count = 1 Then

            xCIN = ""
            xnom = ""
            xadresseC = ""
            If Not IsDBNull(dtt1.Rows(0).Item("CNI")) Then xCIN = dtt1.Rows(0).Item("CNI")
            xnom = dtt1.Rows(0).Item("Nom")
            xdot = dtt1.Rows(0).Item("Mdot")
            xadresseC = dtt1.Rows(0).Item("Adresse")

            TPass.Text = xpass1
            TCNI.Text = xCIN
            CMineur.Checked = (xCIN = "")

            ClientTextBox.Text = xnom
            TAdresse.Text = xadresseC
            TMDot.Text = xdot
            ListClient.Items.Clear()
            ListClient.Items.Add(xpass1)
        Else
            If (ListClient.Items.Count = 1) Then
                choi = 3
            End If

        End If


    End Sub
    ''' <summary>
    ''' Same leading-digit rule as the passport box, but always applied, with no checkbox to turn it
    ''' off.
    ''' </summary>
    Private Sub TCNI_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TCNI.KeyDown
        If (e.KeyCode >= 48 And e.KeyCode <= 57) And Len(TCNI.Text) < 1 Then ' 1
            e.SuppressKeyPress = True
        End If
        If (e.KeyCode < 48 Or e.KeyCode > 57) And Len(TCNI.Text) > 1 Then ' 1
            e.SuppressKeyPress = False
        End If
        If e.KeyCode = Keys.Back Then e.SuppressKeyPress = False
    End Sub
    Private Sub TCNI_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TCNI.KeyPress


        ' The text is upper-cased once and compared with UCase of the stored columns, so both the
        ' blacklist and the client search ignore case.
        xCIN = UCase(TCNI.Text)

        If xCIN <> "" And e.KeyChar = Chr(13) Then
            ' chercher Client dans la liste noire

            sql = "select * from ListeNoire where UCase(CIN)= ?"
            dts1.Clear()
            cmd1 = New OleDb.OleDbCommand(sql)
            cmd1.Parameters.AddWithValue("?", xCIN)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "ListeNoire")
            dtt1 = dts1.Tables("ListeNoire")
            nb1 = dtt1.Rows.Count()

            ' Any blacklist row for this number ends the handler after the warning, so a listed
            ' person's details are not filled in.
            If nb1 > 0 Then

                MsgBox("Cette personne est dans la liste Noire !!!")
                Exit Sub
            End If

            ' chercher Client existant


            sql = "select * from Client where UCase(CNI)= ? ORDER BY Num"

            ' With ascending Num, row nb1 - 1 is the highest Num, as in the passport search.
            dts1.Clear()
            cmd1 = New OleDb.OleDbCommand(sql)
            cmd1.Parameters.AddWithValue("?", xCIN)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Client")
            dtt1 = dts1.Tables("Client")
            nb1 = dtt1.Rows.Count()
            On Error Resume Next
            For i = 0 To nb1 - 1
                ' The first matching row adds its CNI to ListClient, which is not cleared here,
                ' while the boxes take the last row; setting TPass.Text raises TPass_TextChanged
                ' with whatever choi holds at that moment.
                If Not IsDBNull(dtt1.Rows(i).Item("CNI")) And UCase(dtt1.Rows(i).Item("CNI")) = xCIN Then
                    xpass = dtt1.Rows(i).Item("Passport")
                    xnom = dtt1.Rows(i).Item("nom")
                    xdot = dtt1.Rows(i).Item("Mdot")
                    xadresseC = dtt1.Rows(i).Item("Adresse")
                    ListClient.Items.Add(dtt1.Rows(i).Item("CNI"))
                    ClientTextBox.Text = dtt1.Rows(nb1 - 1).Item("nom")


                    TAdresse.Text = dtt1.Rows(nb1 - 1).Item("Adresse")
                    TMDot.Text = dtt1.Rows(nb1 - 1).Item("Mdot")
                    TPass.Text = dtt1.Rows(nb1 - 1).Item("Passport")

                    Exit Sub
                End If
            Next

        End If
    End Sub
    Private Sub TCNI_TextChanged(sender As Object, e As System.EventArgs) Handles TCNI.TextChanged
    End Sub
    ''' <summary>
    ''' CheckedChanged is raised both when a button becomes checked and when it becomes unchecked,
    ''' so these values are also written when the user switches to another option.
    ''' </summary>
    Private Sub RMission_CheckedChanged(sender As Object, e As System.EventArgs) Handles RMission.CheckedChanged
        xdotation = "Mission et Stage"
        xCND = 3   ' Départ par mission ,specialité ,congé,Etude aelementaire et primaire


    End Sub
    Private Sub RDepartS_CheckedChanged(sender As Object, e As System.EventArgs) Handles RDepartS.CheckedChanged
        xdotation = "Départ Scolarité"
        xCND = 2      ' Départ par Scoalarité niv universitaire

    End Sub
    Private Sub Button5_Click(sender As Object, e As System.EventArgs) Handles Button5.Click
        Dim sv As New SaveFileDialog

    End Sub
    Private Sub TReste_TextChanged(sender As Object, e As System.EventArgs) Handles TReste.TextChanged


    End Sub
    ''' <summary>
    ''' Sets only xCND, so xdotation keeps whatever the previous option wrote.
    ''' </summary>
    Private Sub RHaj_CheckedChanged(sender As Object, e As System.EventArgs) Handles RHaj.CheckedChanged
        xCND = 5
    End Sub
    ''' <summary>
    ''' Rebuilds Client from vente: every client row is deleted and saved, then one row is added for
    ''' each distinct pair of name and Pièce found in the sales, with Montant and Mdot set to 0;
    ''' sales (A, P1), (A, P1), (B, P2) give two client rows.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As System.EventArgs) Handles Button6.Click
        Dim m As Integer
        ' Resized below once the number of clients is known.
        Dim b(6223) As String  ' stocker les CNI
        sql = "select * from Client "

        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "client")
        dtt1 = dts1.Tables("client")
        nb1 = dtt1.Rows.Count()
        ' ReDim without Preserve drops the first array and allocates nb1 + 1 slots, 0 to nb1; a
        ' row with a null CNI leaves its slot as Nothing.
        ReDim b(nb1)

        For i = 0 To nb1 - 1

            If Not IsDBNull(dtt1.Rows(i).Item("CNI")) Then b(i) = dtt1.Rows(i).Item("CNI")
        Next
        ' Only the last assignment survives, so when the table is not empty xCIN ends up holding
        ' b(nb1 - 1).
        For j = 0 To nb1 - 1

            xCIN = b(j)

        Next
        ' Delete on a freshly filled row only marks it Deleted and keeps it in Rows, so the
        ' indices stay valid as the loop moves forward.
        For j = 0 To nb1 - 1

            dtt1.Rows(j).Delete()
        Next
        cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
        ' The command builder derives the DELETE from the select, and Update writes the deletions
        ' and then accepts them, which removes the rows from dtt1, so n is 0 next.
        dta1.Update(dts1, "client")
        Dim n As Integer = 0
        n = dtt1.Rows.Count
        sql = "select * from vente "

        dts.Clear()
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "vente")
        dtt = dts.Tables("vente")
        nb = dtt.Rows.Count()


        For j = 0 To nb - 1
            xnom = dtt.Rows(j).Item("client")
            xCIN = dtt.Rows(j).Item("CNI")
            xpass = dtt.Rows(j).Item("Pièce")
            xadresseC = dtt.Rows(j).Item("Adresse")

            trouve = False

            ' The search runs over dtt1, the same table new rows are added to, so a pair added for
            ' an earlier sale is found for later ones.
            For m = 0 To dtt1.Rows.Count - 1

                If (dtt1.Rows(m).Item("nom") = xnom And dtt1.Rows(m).Item("Passport") = xpass) Then
                    trouve = True
                    Exit For
                End If

            Next
            If trouve = False Then
                dtr = dts1.Tables("client").NewRow
                dtr("Nom") = xnom
                dtr("Adresse") = xadresseC
                dtr("CNI") = xCIN
                dtr("Montant") = 0
                dtr("Mdot") = 0
                dtr("Passport") = xpass

                dts1.Tables("client").Rows.Add(dtr)
                n = n + 1
                cmdb1 = New OleDb.OleDbCommandBuilder(dta1)

                ' Each new row is saved at once through the adapter built on the client select.
                dta1.Update(dts1, "client")
            End If


        Next
        ' Shown once every sale row has been processed; the count in n is not displayed.
        MsgBox("ok")

    End Sub
    Private Sub ListClient_SelectedValueChanged(sender As Object, e As System.EventArgs) Handles ListClient.SelectedValueChanged


    End Sub
    Private Sub LCLI_Click(sender As Object, e As System.EventArgs) Handles LCLI.Click

    End Sub
End Class
