' The form records purchase slips and reprints stored ones. Its option controls write the identity
' document type, copy choice, order number and client address into shared variables, and the
' country combo feeds a text box whose handler looks up the country code in the Pays table.
' Button2 appends the working lines held in dtt to the Achat table, opens one of four print forms
' chosen by defDord, then resets the form with initAch. Button3 finds a stored slip by number,
' writes it with the establishment's details into tmpachat, and prints it through a form or an
' Excel template according to defImp. The OleDb queries share the connection cnx and the dataset,
' adapter and table variables, so each handler clears and refills them before use.
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports Microsoft.Office.Interop

Partial Public Class FFA
    Inherits System.Windows.Forms.Form

    Public Sub AchB22()

    End Sub
    ''' <summary>
    ''' Copying the selected country into TPays raises TPays_TextChanged, so picking from the list
    ''' also runs the country code lookup.
    ''' </summary>
    Private Sub CPays_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CPays.SelectedIndexChanged
        TPays.Text = CPays.Text
    End Sub

    Private Sub TPays_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TPays.TextChanged


        ' An empty text skips the lookup and leaves xpays and xcodpays as they were.
        If TPays.Text <> "" Then
            xpays = TPays.Text
            ' Every country is loaded and scanned in order. The first row whose name equals the
            ' text sets xcodpays. If no row matches, xcodpays keeps its previous value.
            sql = "select * from Pays order by pays"
            dts1.Clear()

            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Pays")
            dtt1 = dts1.Tables("Pays")
            nb1 = dtt1.Rows.Count
            For i = 0 To nb1 - 1
                If dtt1.Rows(i).Item("pays") = xpays Then
                    xcodpays = dtt1.Rows(i).Item("code")
                    Exit For
                End If
            Next
            ' Clearing afterwards leaves dts1 empty for the next handler that fills it.
            dtt1.Clear()
            dts1.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Each of the four radio handlers acts only when its button becomes checked. RMRE, RER and
    ''' RENR show Gpays and hide GroupBox3, while RMR does the reverse. Each sets its own code in
    ''' xpiece, and RMRE and RMR both use CNI.
    ''' </summary>
    Private Sub RMRE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RMRE.CheckedChanged

        If RMRE.Checked Then
            Gpays.Visible = True
            GroupBox3.Visible = False
            xpiece = "CNI"
        End If
    End Sub

    Private Sub RER_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RER.CheckedChanged

        If RER.Checked = True Then
            Gpays.Visible = True
            xpiece = "CIM"
            GroupBox3.Visible = False
        End If
    End Sub

    Private Sub RENR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RENR.CheckedChanged
        If RENR.Checked = True Then
            Gpays.Visible = True
            GroupBox3.Visible = False
            xpiece = "PASS"
        End If

    End Sub

    Private Sub RMR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RMR.CheckedChanged
        If RMR.Checked = True Then
            Gpays.Visible = False
            GroupBox3.Visible = True
            xpiece = "CNI"

        End If
    End Sub

   
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The whole Achat table is loaded so that the command builder can derive the insert
        ' command from this select.
        sql = "select * from Achat"
        dts1.Clear()

        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        nb = dtt1.Rows.Count
        ' dtt holds the slip's lines as Button1 saved them to tmpachat.
        For i = 0 To dtt.Rows.Count - 1
            ' Each working line becomes a new Achat row. Only columns 1 to 39 are copied, by
            ' position, so column 0 is not copied and both tables must keep the same column order.
            dtr1 = dts1.Tables("Achat").NewRow
            For J = 1 To 39
                dtr1.Item(J) = dtt.Rows(i).Item(J)
            Next

            dts1.Tables("Achat").Rows.Add(dtr1)
        Next

        ' The builder generates the insert from the select, and Update then writes the rows added
        ' above.
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Achat")

        ' defDord picks which of the four print forms opens. Any other value opens none, but the
        ' form is still hidden and reset.
        If defDord = 1 Then
            FPA.Show()
        End If

        If defDord = 2 Then
            FPAP.Show()
        End If

        If defDord = 3 Then
            FPA1B.Show()
        End If

        If defDord = 4 Then
            FPAP1B.Show()
        End If
        Me.Hide()
        ' passG is set before initAch clears the entry fields for the next slip.
        passG = True
        initAch()
    End Sub

   
    
    Private Sub RB2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB2.CheckedChanged
        If RB2.Checked = True Then
            xnbre = 1
        End If

    End Sub

    Private Sub RB1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB1.CheckedChanged
        If RB1.Checked = True Then
            xnbre = 0
        End If

    End Sub

   
    Private Sub DeviseBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeviseBindingNavigatorSaveItem.Click
        ' Validate commits the pending edit of the focused control, and EndEdit pushes it into the
        ' bound row. UpdateAll then writes the dataset, so skipping either earlier step would
        ' leave the last edit unsaved.
        Me.Validate()
        Me.DeviseBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)

    End Sub

   
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        xnbre1 = 0
        Dim xx As Integer = 0

        rep = InputBox("Donnez le N° de Bordereau: ", "Impression")
        xx = Val(rep)
        ' A numeric entry of one to five characters is padded to five digits behind "A", then "/"
        ' and the last two digits of the current year are added. For example, "42" becomes
        ' "A00042/" followed by those two digits. An empty entry, or one longer than five
        ' characters, is used as typed.
        Select Case Len(rep)
            Case 1
                rep = "A0000" & rep & "/" & Mid(Year(Today), 3, 2)

            Case 2
                rep = "A000" & rep & "/" & Mid(Year(Today), 3, 2)

            Case 3
                rep = "A00" & rep & "/" & Mid(Year(Today), 3, 2)

            Case 4
                rep = "A0" & rep & "/" & Mid(Year(Today), 3, 2)

            Case 5
                rep = "A" & rep & "/" & Mid(Year(Today), 3, 2)

        End Select

        ' OleDb fills the "?" placeholder by position from the single parameter, so the parameter
        ' name does not matter.
        sql = "select * from Achat where NumBT=?"
        dts1.Clear()

        cmd1 = New OleDbCommand(sql)
        cmd1.Parameters.AddWithValue("@NumBT", CStr(rep))
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        nb3 = dtt1.Rows.Count
        ' The reprint proceeds only when exactly one slip matches. No match, or duplicates, show
        ' the not-found message.
        If nb3 = 1 Then
            sql = "select * from tmpachat"
            dts.Clear()

            cmd = New OleDbCommand(sql)
            dta = New OleDbDataAdapter(cmd)
            cmd.Connection = cnx
            dta.Fill(dts, "tmpachat")
            dtt = dts.Tables("tmpachat")
            nb4 = dtt.Rows.Count


            ' Columns 2 to 39 of the found slip are copied by position, so tmpachat must match
            ' Achat's column order from column 2 on. The establishment columns are then
            ' overwritten with the current global values.
            dtr = dts.Tables("tmpachat").NewRow
            For J = 2 To 39
                dtr.Item(J) = dtt1.Rows(0).Item(J)
            Next

            dtr.Item("NomEtab") = xEtablis
            dtr.Item("AdressEtab") = AdressEtab
            dtr.Item("NumAutorise") = codEtablis
            dtr.Item("VilleEtab") = xvilleE
            dtr.Item("Tél") = xTel
            dtr.Item("Fax") = xFax
            dtr.Item("RC") = xRC
            dtr.Item("IF") = xIF
            dtr.Item("ICE") = xICE
            dtr.Item("CNSS") = xCNSS
            dtr.Item("patente") = xPatente
            dtr.Item("Compte") = xCompte
            dtr.Item("Capital") = XCapital

            ' "tmpAchat" and "tmpachat" reach the same DataTable, because the DataSet's table
            ' lookup ignores case when only one table matches.
            dts.Tables("tmpAchat").Rows.Add(dtr)

            cmdb = New OleDbCommandBuilder(dta)
            dta.Update(dts, "tmpAchat")

            ' A second, empty row is added and saved after the slip row.
            dtr = dts.Tables("tmpAchat").NewRow

            dts.Tables("tmpAchat").Rows.Add(dtr)
            cmdb = New OleDbCommandBuilder(dta)
            dta.Update(dts, "tmpAchat")
            ImpDrct = False
            ' defImp chooses the printing route. 0 opens the form selected by defDord with ImpDrct
            ' True, and 2 opens FPA with ImpDrct False. 3 and 4 both open FIA23, and 1 fills and
            ' prints the Excel template directly.
            If defImp = 0 Then
                ImpDrct = False

                ImpDrct = True
                If defDord = 1 Then
                    FPA.Show()
                End If

                If defDord = 2 Then
                    FPAP.Show()
                End If

                If defDord = 3 Then
                    FPA1B.Show()
                End If

                If defDord = 4 Then
                    FPAP1B.Show()
                End If

            End If

            If defImp = 2 Then
                ImpDrct = False
                FPA.Show()

            End If
            If defImp = 3 Then
                FIA23.Show()
            End If
            If defImp = 4 Then
                FIA23.Show()
            End If
            If defImp = 1 Then
                ' If Excel or the template is unavailable, the error is shown and Excel is closed.
                Dim ex As Microsoft.Office.Interop.Excel.Application = Nothing
                Dim feuil1 As Microsoft.Office.Interop.Excel.Worksheet = Nothing
                Try
                ' Excel runs hidden. The workbook Achatvente.xlsx must sit in the application's
                ' startup folder and contain a sheet named Achat.
                ex = New Microsoft.Office.Interop.Excel.Application
                ex.Visible = False
                'Ouvrir 
                'Open + nom du fichier
                ex.Workbooks.Open(Application.StartupPath & "\Achatvente.xlsx")
                'On selectionne le classeur et la feuille
                feuil1 = ex.ActiveWorkbook.Worksheets("Achat")
                Dim contenu As Object
                contenu = feuil1.Range("A1").Value
                feuil1.Range("A5").Value = " Dénomination: " & xEtablis
                feuil1.Range("A6").Value = " Identifiant:" & codEtablis
                feuil1.Range("A7").Value = " Adresse: " & AdressEtab
                ' dtt.Rows(0) is the first row of tmpachat as loaded, so it is the slip added
                ' above only when the table held no rows before. Mid takes the eight characters
                ' starting at position 12 of Heure, which is the time part when the value is
                ' written as a ten-character date, a space, then hh:mm:ss.
                feuil1.Range("A9").Value = "N°: " & dtt.Rows(0).Item("NumBT") & "  Date: " & dtt.Rows(0).Item("DateO") & _
                                          "  Heure: " & Mid(dtt.Rows(0).Item("Heure"), 12, 8)
                feuil1.Range("A10").Value = ("INFORMATION CLIENT")
                feuil1.Range("A11").Value = ("Personne Physique:  X  Personne morale: ")
                feuil1.Range("A12").Value = "Qualité du cédant:" & dtt.Rows(0).Item("Cédants")
                feuil1.Range("A13").Value = ("IDENTIFICATION CLIENT")
                feuil1.Range("A14").Value = "  Nom et Prénom ou Raison Sociale: " & dtt.Rows(0).Item("Client")
                feuil1.Range("A15").Value = " Adresse: " & dtt.Rows(0).Item("Adresse")
                feuil1.Range("A16").Value = " Numéro du passeport:" & dtt.Rows(0).Item("Pièce")
                feuil1.Range("A17").Value = " Identifiant : " & dtt.Rows(0).Item("NatureDotation") & " Numéro d'identification: " & dtt.Rows(0).Item("Autorite")

                feuil1.Range("A18").Value = (" INFORMATION OPERATION")
                feuil1.Range("A19").Value = " Nature de l’Opération: " & dtt.Rows(0).Item("NatureMR")


                ' Row 22 holds the currency, amount bought, applied rate and dirham counter-value,
                ' and the counter-value is repeated in F23.
                feuil1.Range("A22").Value = dtt.Rows(0).Item("NatureDevise")
                feuil1.Range("D22").Value = dtt.Rows(0).Item("MontantAcheté")
                feuil1.Range("E22").Value = dtt.Rows(0).Item("CoursAppliqué")
                feuil1.Range("F22").Value = dtt.Rows(0).Item("ContreValDH")
                feuil1.Range("F23").Value = dtt.Rows(0).Item("ContreValDH")
                feuil1.Range("C24").Value = "- N° de la déclaration douanière d’importation." & dtt.Rows(0).Item("Lieu")
                feuil1.Range("C25").Value = "Cachet et Signature de point de change"
                feuil1.Range("A34").Value = xEtablis & " Adresse: " & AdressEtab & " Ville: " & xvilleE
                feuil1.Range("A35").Value = "Num d'autorisation de l'office des changes: " & codEtablis
                feuil1.Range("A36").Value = "RC: " & xRC & " IF: " & xIF & " Patente: " & xPatente & " CNSS: " & xCNSS & " Capital: " & XCapital & " DH"
                feuil1.Range("A37").Value = "Téléphone: " & xTel & " Fax: " & xFax & "ICE: " & xICE

                ' Impression du doc
                feuil1.PrintOut(copies:=1)
                ' Alerts are turned off before saving and closing so that the hidden instance does
                ' not stop on a prompt.
                ex.DisplayAlerts = False


                ex.Workbooks.Application.SaveWorkspace()
                ex.Workbooks.Close()
                ex.Application.Quit()
                Catch exc As Exception
                    ' On failure the message is shown and the hidden Excel is quit, so no instance
                    ' stays running. passG is still set afterwards.
                    MsgBox("Impression impossible : " & exc.Message)
                    If ex IsNot Nothing Then
                        ex.DisplayAlerts = False
                        ex.Quit()
                    End If
                End Try

                passG = True
            End If
            ' Whatever the route, the handler ends by setting ImpDrct and passG and resetting the
            ' form with initAch.
            ImpDrct = True
            passG = True

            initAch()

        Else
            MsgBox("Bordereau introuvable !!")
        End If

    End Sub

    Private Sub RRCession_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RRCession.CheckedChanged

    End Sub

   
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The form is hidden rather than closed, so its state remains when it is shown again.
        Me.Hide()
        FMenu.Show()
    End Sub

    Private Sub AchatDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles AchatDataGridView.CellContentClick

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

    End Sub

    Private Sub PièceTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PièceTextBox.TextChanged

    End Sub

    Private Sub TAdresseC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAdresseC.TextChanged
        ' xadresse follows every change of the address box.
        xadresse = TAdresseC.Text
    End Sub


    Private Sub RGain_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RGain.CheckedChanged

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' FPA opens directly, without saving anything to Achat first.
        FPA.Show()


    End Sub

   
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' Val reads only the leading number, so "12a" gives 12 and non-numeric text gives 0.
        xordre = Val(TextBox2.Text)
    End Sub

    Private Sub CIdentifiant_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CIdentifiant.SelectedIndexChanged

    End Sub
End Class
