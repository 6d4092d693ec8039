' Drives a form that corrects a purchase slip. Radio buttons switch which group box is visible,
' and picking a country looks up its code in the Pays table. The main button copies the slip's
' Achat rows into AchatErr, replaces them with the TmpAchat rows, and copies Caisse and AchatJ
' from Tmpdevise into Devise. Another button rebuilds tmpachat rows for a bordereau number the
' user types and opens FPA. Every query runs on the shared connection cnx and reuses shared
' command, adapter and dataset variables, so each handler clears a dataset before filling it.
Partial Public Class FModifA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Setting a different text on TPays raises TPays_TextChanged, which does the code lookup.
    ''' </summary>
    Private Sub CPays_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CPays.SelectedIndexChanged
        TPays.Text = CPays.Text
    End Sub

    Private Sub TPays_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TPays.TextChanged
        Dim i
        ' On empty text, or when no Pays row matches, xcodpays keeps its previous value.
        If TPays.Text <> "" Then
            xpays = TPays.Text
            sql = "select * from Pays order by pays"
            dts1.Clear()
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Pays")
            dtt1 = dts1.Tables("Pays")
            nb1 = dtt1.Rows.Count
            ' The scan stops at the first row whose pays equals the text, so a name listed twice
            ' gives the code of the row that sorts first.
            For i = 0 To nb1 - 1
                If dtt1.Rows(i).Item("pays") = xpays Then
                    xcodpays = dtt1.Rows(i).Item("code")
                    Exit For
                End If
            Next
            dtt1.Clear()
            dts1.Clear()
        End If
    End Sub

    Private Sub RMRE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RMRE.CheckedChanged
        ' Testing Checked ignores the event raised for the button being unchecked, so only the
        ' newly checked button sets visibility.
        If RMRE.Checked = True Then
            Gpays.Visible = True
            GroupBox3.Visible = False
        End If
    End Sub

    Private Sub RER_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RER.CheckedChanged
        If RER.Checked = True Then
            Gpays.Visible = True
            GroupBox3.Visible = False
        End If
    End Sub

    Private Sub RENR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RENR.CheckedChanged
        If RENR.Checked = True Then
            Gpays.Visible = True
            GroupBox3.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' RMR is the only option here that hides Gpays and shows GroupBox3; RMRE, RER and RENR do the
    ''' reverse.
    ''' </summary>
    Private Sub RMR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RMR.CheckedChanged
        If RMR.Checked = True Then
            Gpays.Visible = False
            GroupBox3.Visible = True
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i, j As Integer
        Dim k
        sql = "select * from Achat where NumBorderau=?"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        cmd1.Parameters.AddWithValue("@NumBorderau", numbon)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        nb = dtt1.Rows.Count
        ' NumBT keeps its earlier value when the slip has no Achat rows.
        If nb > 0 Then
            NumBT = dtt1.Rows(0).Item("NumBT")
        End If
        sql = "select * from AchatErr"
        dts2.Clear()
        cmd2 = New OleDb.OleDbCommand(sql)
        dta2 = New OleDb.OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx
        dta2.Fill(dts2, "AchatErr")
        dtt2 = dts2.Tables("AchatErr")
        For i = 0 To dtt1.Rows.Count - 1
            dtr = dts2.Tables("AchatErr").NewRow
            ' Columns 1 to 38 are copied by position and column 0 is left to the target row, so
            ' AchatErr must order its columns like Achat.
            For j = 1 To 38
                dtr(j) = dtt1.Rows.Item(i).Item(j)
            Next
            dts2.Tables("AchatErr").Rows.Add(dtr)
        Next
        cmdb2 = New OleDb.OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "AchatErr")

        sql = "select * from TmpAchat"
        dts2.Clear()
        cmd2 = New OleDb.OleDbCommand(sql)
        dta2 = New OleDb.OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx
        dta2.Fill(dts2, "TmpAchat")
        dtt2 = dts2.Tables("TmpAchat")
        sql = "select * from Achat where NumBorderau=?"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        cmd1.Parameters.AddWithValue("@NumBorderau", numbon)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        nb = dtt1.Rows.Count
        ' TmpAchat must hold at least one row; if it is empty, Rows(0) throws before any Achat row
        ' is deleted.
        Dim xheur = dtt2.Rows(0).Item("Heure")
        xutilis = dtt2.Rows(0).Item("Utilisateur")
        ' Delete only marks each freshly filled row as Deleted, so the indexes stay valid through
        ' the loop; with 3 rows, Update sends 3 DELETE commands.
        For k = 0 To nb - 1
            dtt1.Rows(k).Delete()
        Next
        cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Achat")

        ' The previous Update accepted the deletions, so dtt1 is empty and the next Update only
        ' inserts these TmpAchat rows.
        For i = 0 To dtt2.Rows.Count - 1
            dtr = dts1.Tables("Achat").NewRow
            For j = 1 To 38
                dtr(j) = dtt2.Rows.Item(i).Item(j)
            Next
            dts1.Tables("Achat").Rows.Add(dtr)
        Next
        cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Achat")

        sql = "select * from Tmpdevise  Order by Ordre"
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "Tmpdevise")
        dtt = dts.Tables("Tmpdevise")
        n1 = dtt.Rows.Count
        sql = "select * from Devise Order by Ordre"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")
        ' Rows are matched by position, with both queries ordered by Ordre: Tmpdevise row k
        ' overwrites Devise row k, so Devise needs at least n1 rows in the same Ordre sequence.
        For k = 0 To n1 - 1
            dtt1.Rows(k).Item("Caisse") = dtt.Rows.Item(k).Item("Caisse")
            dtt1.Rows(k).Item("AchatJ") = dtt.Rows.Item(k).Item("AchatJ")
        Next
        cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Devise")
        dtt1.Clear()
        dtt2.Clear()
        ' Validate commits the control being edited, EndEdit pushes the pending row into
        ' ChangeGDataSet, and UpdateAll writes its changed tables.
        Me.Validate()
        Me.DeviseBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)
        FPA.Show()
        Me.Hide()
        FModif.Hide()
        FMenu.Show()
        passG = True
    End Sub

    Private Sub RB2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB2.CheckedChanged
        ' xnbre is 1 while RB2 is selected and 0 while RB1 is.
        If RB2.Checked = True Then
            xnbre = 1
        End If
    End Sub

    Private Sub RB1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB1.CheckedChanged
        If RB1.Checked = True Then
            xnbre = 0
        End If
    End Sub

    Private Sub DeviseBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.DeviseBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)

    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim i As Integer
        Dim m
        xnbre1 = 0
        ' Val returns 0 for empty or non-numeric input, so cancelling or typing text skips the
        ' whole block.
        xnbre1 = Val(InputBox("Donnez le N° de Bordereau: ", "Impression"))
        If xnbre1 > 0 Then
            FMenu.tmpA()
            sql = "select * from Achat where NumBorderau=" & xnbre1 & ""
            dts1.Clear()
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Achat")
            dtt1 = dts1.Tables("Achat")
            nb = dtt1.Rows.Count
            For m = 0 To nb - 1
                dtr = dts.Tables("tmpachat").NewRow
                ' Only columns 1 to 36 come from Achat; the establishment fields below fill the
                ' rest of each row from shared values.
                For i = 1 To 36
                    dtr(i) = dtt1.Rows.Item(m).Item(i)
                Next
                dtr("NomEtab") = xEtablis
                dtr("AdressEtab") = AdressEtab
                dtr("NumAutorise") = codEtablis
                dtr("VilleEtab") = xvilleE
                dtr("Tél") = xTel
                dtr("Fax") = xFax
                dtr("RC") = xRC
                dtr("IF") = xIF
                dtr("ICE") = xICE
                dtr("CNSS") = xCNSS
                dtr("patente") = xPatente
                dtr("Compte") = xCompte
                dtr("Capital") = XCapital
                dts.Tables("tmpachat").Rows.Add(dtr)

            Next

            ' A blank row is appended after the copied rows before saving.
            dtr = dts.Tables("tmpachat").NewRow
            dts.Tables("tmpachat").Rows.Add(dtr)
            ' The save uses the shared dta adapter, so it writes tmpachat correctly only if dta
            ' was last built for that table.
            cmdb = New OleDb.OleDbCommandBuilder(dta)
            dta.Update(dts, "tmpachat")
            FPA.Show()

        End If
    End Sub


    Private Sub RRCession_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RRCession.CheckedChanged

    End Sub

    ''' <summary>
    ''' Returns to the menu without saving.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Hide()
        FMenu.Show()
    End Sub

    ''' <summary>
    ''' Same save sequence, ending the edit on TmpachatBindingSource.
    ''' </summary>
    Private Sub TmpachatBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmpachatBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.TmpachatBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)
    End Sub

    Private Sub MontantAchetéLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
