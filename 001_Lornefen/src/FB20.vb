' Lets the user enter a client's name, address and identity number, or a free-text client when the
' name is ".", and applies it to the purchase rows in tmpachat flagged Err=True. Button2 saves the
' grid, writes the client onto those rows and onto the matching Achat rows, and then rebuilds
' tmpvente and tmpachat with the establishment details. It then opens FJournal23 and can print one
' Excel slip per row. The steps run in a fixed order over shared objects such as cnx, sql, the
' dts/dta/dtt sets and the x-prefixed establishment values. tmpvente is emptied first, tmpachat is
' refilled last, and a blank row ends the journal.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop

Public Class FB20

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Val reads only the leading number, so "12abc" gives 12 and text with no leading digits
        ' gives 0.
        xmontant = Val(TextBox1.Text)

    End Sub

    Private Sub FB20_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    Private Sub FB20_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the typed dataset behind the grid, which the save handlers below write back with
        ' UpdateAll.
        Me.TmpachatTableAdapter.Fill(Me.ChangeGDataSet.Tmpachat)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i, j, k, n, m As Integer
        Dim a As String
        Dim nligne As Integer
        a = ""
        ' Pending grid edits are committed to the database first, so the OleDb reads below see the
        ' Err flags the user has just set.
        Me.Validate()
        TmpachatBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)
        xnom = " "
        xCIN = " "
        xadresse = " "
        ' An empty name does nothing and leaves the form open.
        If Tnom.Text = "" Then
        Else
            ' This local shadows the form's name and picks the mode for the whole handler: 0
            ' writes name, address and identity number, and 1 (name ".") writes only TextBox2's
            ' text as Client.
            Dim FB20 As Integer
            If Tnom.Text <> "." Then
                FB20 = 0
                xnom = Tnom.Text
                xadresse = Tadresse.Text
                xCIN = TCIN.Text
            Else
                FB20 = 1
                a = TextBox2.Text
            End If

            Me.Close()
            'Ramassage du reliquat
            sql = "select * from tmpachat where Err=" & True & ""
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "tmpachat")
            dtt1 = dts1.Tables("tmpachat")
            nb1 = dtt1.Rows.Count

            sql = "select * from tmpvente"
            dts2.Clear()
            cmd2 = New OleDbCommand(sql)
            dta2 = New OleDbDataAdapter(cmd2)
            cmd2.Connection = cnx
            dta2.Fill(dts2, "tmpvente")
            dtt2 = dts2.Tables("tmpvente")
            nb3 = dtt2.Rows.Count
            ' Each row is marked Deleted and one Update sends the DELETEs. dts2 keeps the table
            ' schema, which NewRow needs below.
            If nb3 > 0 Then
                For k = 0 To nb3 - 1
                    dtt2.Rows(k).Delete()
                Next
                cmdb2 = New OleDbCommandBuilder(dta2)
                dta2.Update(dts2, "tmpvente")
            End If

            For nligne = 0 To dtt1.Rows.Count - 1
                If FB20 = 0 Then
                    dtt1.Rows(nligne).Item("Client") = xnom
                    dtt1.Rows(nligne).Item("Adresse") = xadresse
                    dtt1.Rows(nligne).Item("Autorite") = xCIN
                Else
                    dtt1.Rows(nligne).Item("Client") = a
                End If
                ' Each pass sends the current changes to the database. The Update after the loop
                ' also handles the case of no flagged rows.
                cmdb1 = New OleDbCommandBuilder(dta1)
                dta1.Update(dts1, "tmpachat")
            Next
            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "tmpachat")
            nb1 = dtt1.Rows.Count
            Dim ref As String
            Dim s(200) As Integer
            ref = ""
            ' Each flagged row is matched to its Achat rows by NumBT. The "?" placeholder is
            ' positional under OleDb, so the parameter name has no effect. In "." mode the rows
            ' are fetched but left unchanged.
            For n = 0 To nb1 - 1

                ref = dtt1.Rows(n).Item("NumBT")

                sql = "select * from Achat where NumBT=?"
                dts.Clear()
                cmd = New OleDbCommand(sql)
                cmd.Parameters.AddWithValue("@NumBT", ref)
                dta = New OleDbDataAdapter(cmd)
                cmd.Connection = cnx
                dta.Fill(dts, "Achat")
                dtt = dts.Tables("Achat")
                If FB20 = 0 Then
                    For nligne = 0 To dtt.Rows.Count - 1
                        dtt.Rows(nligne).Item("Client") = dtt1.Rows(n).Item("Client")
                        dtt.Rows(nligne).Item("Adresse") = dtt1.Rows(n).Item("Adresse")
                        dtt.Rows(nligne).Item("Autorite") = dtt1.Rows(n).Item("Autorite")
                    Next
                    cmdb = New OleDbCommandBuilder(dta)
                    dta.Update(dts, "achat")
                End If
            Next
            Me.Validate()
            TmpachatBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)
            connect17()
            sql = "select * from tmpachat"
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "tmpachat")
            dtt1 = dts1.Tables("tmpachat")
            nb1 = dtt1.Rows.Count
            ' This keeps only the rows flagged Err=True. Rows deleted here leave dtt1 once Update
            ' accepts the changes, so the next loop sees only the flagged rows.
            For i = 0 To nb1 - 1
                If dtt1.Rows(i).Item("Err") = False Then dtt1.Rows(i).Delete()
            Next
            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "tmpachat")
            Me.Validate()
            Me.TmpachatBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)
            ' Builds one tmpvente row per remaining row: the client comes from the form, and the
            ' establishment fields come from the shared x values.
            For nligne = 0 To dtt1.Rows.Count - 1
                dtr2 = dts2.Tables("tmpvente").NewRow
                dtr2.Item("DateO") = dtt1.Rows(nligne).Item("DateO")
                dtr2.Item("NumBorderau") = dtt1.Rows(nligne).Item("NumBorderau")
                dtr2.Item("NumBT") = dtt1.Rows(nligne).Item("NumBT")
                dtr2.Item("Heure") = dtt1.Rows(nligne).Item("Heure")
                dtr2.Item("CodeD") = dtt1.Rows(nligne).Item("CodeD")
                If FB20 = 0 Then
                    dtr2.Item("Client") = xnom
                Else
                    dtr2.Item("Client") = a
                End If
                dtr2.Item("Autorite") = dtt1.Rows(nligne).Item("Autorite")
                dtr2.Item("Adresse") = dtt1.Rows(nligne).Item("Adresse")
                dtr2.Item("NatureDevise") = dtt1.Rows(nligne).Item("NatureDevise")
                dtr2.Item("MontantAcheté") = dtt1.Rows(nligne).Item("MontantAcheté")
                dtr2.Item("CoursAppliqué") = dtt1.Rows(nligne).Item("CoursAppliqué")
                dtr2.Item("ContreValDH") = dtt1.Rows(nligne).Item("ContreValDH")
                dtr2.Item("NomEtab") = xEtablis
                dtr2.Item("AdressEtab") = AdressEtab
                dtr2.Item("NumAutorise") = codEtablis
                dtr2.Item("VilleEtab") = xvilleE
                dtr2.Item("Tél") = xTel
                dtr2.Item("Fax") = xFax
                dtr2.Item("RC") = xRC
                dtr2.Item("IF") = xIF
                dtr2.Item("ICE") = xICE
                dtr2.Item("CNSS") = xCNSS
                dtr2.Item("patente") = xPatente
                dtr2.Item("Compte") = xCompte
                dtr2.Item("Capital") = XCapital
                dts2.Tables("tmpvente").Rows.Add(dtr2)
                cmdb2 = New OleDbCommandBuilder(dta2)
                dta2.Update(dts2, "tmpvente")
            Next
            cmdb2 = New OleDbCommandBuilder(dta2)
            dta2.Update(dts2, "tmpvente")
            ' The Update above removed the earlier deleted rows, so n2 equals the number of rows
            ' just added, the same as dtt1's count.
            n2 = dtt2.Rows.Count
            'Effacement des table Temp
            Dim dttsauve As System.Data.DataTable = dtt1.Copy()
            For j = 0 To dtt1.Rows.Count - 1
                dtt1.Rows(j).Delete()
            Next
            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "tmpachat")
            'Remplissage des tables Autre Journal
            For j = 0 To n2 - 1
                dtr2 = dts1.Tables("tmpachat").NewRow
                dtr2.Item("DateO") = dtt2.Rows(j).Item("DateO")
                dtr2.Item("NumBorderau") = dtt2.Rows(j).Item("NumBorderau")
                dtr2.Item("NumBT") = dtt2.Rows(j).Item("NumBT")
                dtr2.Item("Heure") = dtt2.Rows(j).Item("Heure")
                dtr2.Item("CodeD") = dtt2.Rows(j).Item("CodeD")
                dtr2.Item("Client") = dtt2.Rows(j).Item("Client")
                dtr2.Item("Autorite") = dtt2.Rows(j).Item("Autorite")
                dtr2.Item("Adresse") = dtt2.Rows(j).Item("Adresse")
                dtr2.Item("NatureDevise") = dtt2.Rows(j).Item("NatureDevise")
                dtr2.Item("MontantAcheté") = dtt2.Rows(j).Item("MontantAcheté")
                dtr2.Item("CoursAppliqué") = dtt2.Rows(j).Item("CoursAppliqué")
                dtr2.Item("ContreValDH") = dtt2.Rows(j).Item("ContreValDH")
                dtr2.Item("Cédants") = dttsauve.Rows(j).Item("Cédants")
                dtr2.Item("Pièce") = dttsauve.Rows(j).Item("Pièce")
                dtr2.Item("NatureDotation") = dttsauve.Rows(j).Item("NatureDotation")
                dtr2.Item("NatureMR") = dttsauve.Rows(j).Item("NatureMR")
                dtr2.Item("Lieu") = dttsauve.Rows(j).Item("Lieu")
                dtr2.Item("NomEtab") = xEtablis
                dtr2.Item("AdressEtab") = AdressEtab
                dtr2.Item("NumAutorise") = codEtablis
                dtr2.Item("VilleEtab") = xvilleE
                dtr2.Item("Tél") = xTel
                dtr2.Item("Fax") = xFax
                dtr2.Item("RC") = xRC
                dtr2.Item("IF") = xIF
                dtr2.Item("ICE") = xICE
                dtr2.Item("CNSS") = xCNSS
                dtr2.Item("patente") = xPatente
                dtr2.Item("Compte") = xCompte
                dtr2.Item("Capital") = XCapital
                dts1.Tables("tmpachat").Rows.Add(dtr2)
            Next
            ' A blank row is appended after the data rows. nb therefore counts it too, which is
            ' why printing stops at nb - 2.
            dtr2 = dts1.Tables("tmpachat").NewRow
            dts1.Tables("tmpachat").Rows.Add(dtr2)
            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "tmpachat")
            nb = dtt1.Rows.Count

            FJournal23.Show()
            rep = MsgBox("Voulez-vous Imprimer??", vbYesNo + vbQuestion)
            If rep = vbYes Then
                ' Each slip opens its own hidden Excel instance on Achatvente.xlsx from the
                ' startup folder, fills sheet "Achat", prints it and quits Excel. The last row is
                ' the blank one added above for the journal, with no slip to print.
                For m = 0 To nb - 2
                    Dim appl As New Microsoft.Office.Interop.Excel.Application
                    Dim ws As Microsoft.Office.Interop.Excel.Worksheet
                    Try
                    appl.Visible = False
                    appl.Workbooks.Open(Application.StartupPath & "\Achatvente.xlsx")
                    ws = appl.ActiveWorkbook.Worksheets("Achat")

                    Dim x = ws.Range("A1").Value()

                    ws.Range("A5").Value = " Dénomination: " & xEtablis
                    ws.Range("A6").Value = " Identifiant:" & codEtablis
                    ws.Range("A7").Value = " Adresse: " & AdressEtab
                    ws.Range("A9").Value = "N°: " & dtt1.Rows(m).Item("NumBT") & _
                    "  Date: " & dtt1.Rows(m).Item("DateO") & "  Heure: " & Mid(dtt1.Rows(m).Item("Heure"), 12, 8)
                    ws.Range("A10").Value = "INFORMATION CLIENT"
                    ws.Range("A11").Value = "Personne Physique:  X  Personne morale: "
                    ws.Range("A12").Value = "Qualité du cédant:" & dtt1.Rows(m).Item("Cédants")
                    ws.Range("A13").Value = "IDENTIFICATION CLIENT"
                    ws.Range("A14").Value = "  Nom et Prénom ou Raison Sociale: " & dtt1.Rows(m).Item("Client")
                    ws.Range("A15").Value = " Adresse: " & dtt1.Rows(m).Item("Adresse")
                    ws.Range("A16").Value = " Numéro du passeport:" & dtt1.Rows(m).Item("Pièce")
                    ws.Range("A17").Value = " Identifiant : " & dtt1.Rows(m).Item("NatureDotation") & _
                    " Numéro d'identification: " & dtt1.Rows(m).Item("Autorite")
                    ws.Range("A18").Value = " INFORMATION OPERATION"
                    ws.Range("A19").Value = " Nature de l’Opération: " & dtt1.Rows(m).Item("NatureMR")
                    ws.Range("A22").Value = dtt1.Rows(m).Item("NatureDevise")
                    ws.Range("D22").Value = (dtt1.Rows(m).Item("MontantAcheté"))
                    ws.Range("E22").Value = dtt1.Rows(m).Item("CoursAppliqué")
                    ws.Range("F22").Value = dtt1.Rows(m).Item("ContreValDH")
                    ws.Range("F23").Value = dtt1.Rows(m).Item("ContreValDH")
                    ws.Range("C24").Value = "- N° de la déclaration douanière d’importation." & dtt1.Rows(m).Item("Lieu")
                    ws.Range("C25").Value = "Cachet et Signature de point de change"

                    ws.Range("A34").Value = xEtablis & " Adresse: " & AdressEtab & " Ville: " & xvilleE
                    ws.Range("A35").Value = "Num d'autorisation de l'office des changes: " & codEtablis

                    ws.Range("A36").Value = "RC: " & xRC & " IF: " & xIF & " Patente: " & xPatente & " CNSS: " & _
                    xCNSS & " Capital: " & XCapital
                    ws.Range("A37").Value = "Téléphone: " & xTel & " Fax: " & xFax & _
                    "ICE: " & xICE
                    ' The third argument of PrintOut is the copy count, so one copy is printed.
                    ws.PrintOut(, , 1)
                    ' With alerts off, saving the workspace and closing the workbooks raise no
                    ' prompts in the hidden instance.
                    appl.DisplayAlerts = False
                    appl.Workbooks.Application.SaveWorkspace()
                    appl.Workbooks.Close()
                    Finally
                        appl.DisplayAlerts = False
                        appl.Application.Quit()
                        appl = Nothing
                    End Try
                Next
            End If
            ' The form is hidden and the menu shown whether or not the slips were printed.
            Me.Hide()
            FMenu.Show()
        End If


    End Sub

    ''' <summary>
    ''' Same commit-and-save steps as the other save handlers. This one and the next three up to
    ''' _Click_2 have no Handles clause, so only _Click_3 is bound to the navigator's save button
    ''' here.
    ''' </summary>
    Private Sub TmpachatBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        TmpachatBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TCIN.TextChanged

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    ''' <summary>
    ''' Has no Handles clause, so clicking a grid cell does not save through this method in the code
    ''' shown.
    ''' </summary>
    Private Sub TmpachatDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Me.Validate()
        TmpachatBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)

    End Sub

    Private Sub TmpachatBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        TmpachatBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)
    End Sub

    Private Sub TmpachatBindingNavigatorSaveItem_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        TmpachatBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)
    End Sub

    ''' <summary>
    ''' The navigator save button writes the grid's pending edits back through the
    ''' TableAdapterManager.
    ''' </summary>
    Private Sub TmpachatBindingNavigatorSaveItem_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmpachatBindingNavigatorSaveItem.Click
        Me.Validate()
        TmpachatBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)
    End Sub

    ''' <summary>
    ''' Typing exactly "." shows TextBox2 and its label, matching the branch in Button2 where only
    ''' that text is written as the client.
    ''' </summary>
    Private Sub Tnom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tnom.TextChanged
        If Tnom.Text = "." Then
            Label5.Visible = True
            TextBox2.Visible = True
        Else
            Label5.Visible = False
            TextBox2.Visible = False
        End If
    End Sub
End Class
