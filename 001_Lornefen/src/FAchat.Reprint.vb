' Reprints a purchase slip. Both print buttons ask for a slip number, rebuild the key stored in
' NumBT, load the matching Achat rows, and replace the contents of tmpachat with copies of those
' rows stamped with the establishment details held in shared variables. tmpachat is saved to the
' database before any output step runs, because the slip screens read it. Button3 picks the output
' from defImp and defDord, while Button6 always opens FPA24. The other handlers are empty, copy
' text into shared variables, or switch screens.
Imports System.Data.OleDb
Partial Public Class FAchat
    Inherits System.Windows.Forms.Form

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        connect17()
        Call initAch()

        xnbre1 = 0
        Dim NumB As Integer = 0
        Dim NumBord As String = ""
        Dim NumDord As String = ""

        ' InputBox returns an empty string when cancelled. Val then gives 0, and a length of 0
        ' matches no case below.
        NumBord = InputBox("Donnez le N° de Bordereau: ", "Impression")
        NumB = Val(NumBord)
        ' Pads the typed number to five digits after "A", then appends "/" and the last two digits
        ' of the current year. For example, "42" gives NumB 42 and NumDord "A00042/" plus those
        ' two digits. Lengths of 0 or above 5 leave NumDord as initialized.
        Select Case Len(NumBord)
            Case 1
                NumDord = "A0000" & NumBord & "/" & Mid(Year(Today), 3, 2)
            Case 2
                NumDord = "A000" & NumBord & "/" & Mid(Year(Today), 3, 2)
            Case 3
                NumDord = "A00" & NumBord & "/" & Mid(Year(Today), 3, 2)
            Case 4
                NumDord = "A0" & NumBord & "/" & Mid(Year(Today), 3, 2)
            Case 5
                NumDord = "A" & NumBord & "/" & Mid(Year(Today), 3, 2)
        End Select

        ' OleDb binds ? by position, so the name "@NumBT" plays no part. NumBorderau is compared
        ' with NumB written into the text, and a row must match both conditions.
        sql = "select * from Achat where NumBT=? AND NumBorderau=" & NumB & ""
        ' Clearing dts1 drops rows from any earlier lookup, so dtt1 holds only this slip's lines.
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        cmd1.Parameters.AddWithValue("@NumBT", NumDord)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Achat")

        dtt1 = dts1.Tables("Achat")
        ' nb3 is the number of slip lines. With zero lines, only the blank row further down
        ' reaches tmpachat.
        nb3 = dtt1.Rows.Count

        connect17()

        sql = "select * from tmpachat"
        ' Clearing dts means the following Fill reflects tmpachat as it stands now, so every row
        ' deleted below is a current one.
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "tmpachat")
        dtt = dts.Tables("tmpachat")

        nb4 = dtt.Rows.Count

        ' Delete only marks each row. The Update then sends DELETE statements that
        ' OleDbCommandBuilder builds from the select. Once they succeed, the deleted rows leave
        ' the DataTable, so the rows added next are the only ones it holds.
        If dtt.Rows.Count > 0 Then
            For i = 0 To dtt.Rows.Count - 1
                dtt.Rows(i).Delete()
            Next i
            cmdb = New OleDbCommandBuilder(dta)
            dta.Update(dts, "tmpachat")
        End If

        ' Each Achat row becomes one tmpachat row. The slip columns are copied from it, and the
        ' establishment columns are filled from the same shared variables on every row.
        For i = 0 To dtt1.Rows.Count - 1
            dtr = dts.Tables("tmpachat").NewRow
            dtr("DateO") = dtt1.Rows(i)("DateO")
            dtr("Heure") = dtt1.Rows(i)("Heure")
            dtr("Ordre") = dtt1.Rows(i)("Ordre")
            dtr("NatureDevise") = dtt1.Rows(i)("NatureDevise")
            dtr("MontantAcheté") = dtt1.Rows(i)("MontantAcheté")
            dtr("ContreValDH") = dtt1.Rows(i)("ContreValDH")
            dtr("CoursAppliqué") = dtt1.Rows(i)("CoursAppliqué")
            dtr("NumBorderau") = dtt1.Rows(i)("NumBorderau")
            dtr("NumBT") = dtt1.Rows(i)("NumBT")
            dtr("CodeD") = dtt1.Rows(i)("CodeD")
            dtr("NatureMR") = dtt1.Rows(i)("NatureMR")
            dtr("Lieu") = dtt1.Rows(i)("Lieu")
            dtr("Cédants") = dtt1.Rows(i)("Cédants")
            dtr("Client") = dtt1.Rows(i)("Client")
            dtr("Adresse") = dtt1.Rows(i)("Adresse")
            dtr("NatureDotation") = dtt1.Rows(i)("NatureDotation")
            dtr("Autorite") = dtt1.Rows(i)("Autorite")
            dtr("Lieu") = dtt1.Rows(i)("Lieu")
            dtr("Pièce") = dtt1.Rows(i)("Pièce")
            dtr("NID") = dtt1.Rows(i)("NID")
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
            ' "tmpAchat" differs in case from the name used in Fill. DataSet lookup falls back to
            ' a case-insensitive match when only one table fits, so this is the same table.
            dts.Tables("tmpAchat").Rows.Add(dtr)
        Next i
        cmdb = New OleDbCommandBuilder(dta)
        ' Inserts all copied rows in one Update.
        dta.Update(dts, "tmpAchat")

        ' Appends one more row holding only default values and saves it separately, so tmpachat
        ' ends with nb3 + 1 rows.
        dtr = dts.Tables("tmpAchat").NewRow
        dts.Tables("tmpAchat").Rows.Add(dtr)
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpAchat")

        ' defImp 24 or 5 opens FPA24P. defImp 2 calls Impach once, and defImp 1 calls it once, or
        ' twice when CB2B is checked. defImp 0, 3 and 4 open FPA, FPAP, FPA1B or FPAP1B for
        ' defDord 1 to 4, with ImpDrct True only for 0. Any other defImp or defDord opens nothing.
        ImpDrct = False
        If defImp = 24 Then
            FPA24P.Show()
        Else
            If defImp = 2 Then
                Call Impach()
            End If

            If defImp = 1 Then
                ImpDrct = False
                Call Impach()
                If CB2B.Checked = True Then
                    Call Impach()
                End If
            End If
            ImpDrct = False
            If defImp = 5 Then
                FPA24P.Show()
            End If

            If defImp = 0 Then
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
            If defImp = 3 Then
                ImpDrct = False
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
            If defImp = 4 Then
                ImpDrct = False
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
        End If
        ' The slip screen's Activated (Mono raises it only here, not inside Show) sees ImpDrct
        ' and tmpachat before they are reset.
        Application.DoEvents()
        ImpDrct = False

        ' passG is set just before initAch resets the form. Button6 never sets it.
        passG = True
        Call initAch()
    End Sub

    Private Sub RRCession_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RRCession.CheckedChanged

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The form is hidden rather than closed, so its controls and data are still there the next
        ' time it is shown.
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
        ' xadresse tracks every edit of the client address box.
        xadresse = TAdresseC.Text
    End Sub


    Private Sub RGain_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RGain.CheckedChanged

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Opens FPA without rebuilding tmpachat, so it finds the table as the last reprint left
        ' it.
        FPA.Show()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' Val reads only the leading numeric part. Text that starts with a non-digit sets xordre
        ' to 0.
        xordre = Val(TextBox2.Text)
    End Sub

    Private Sub CIdentifiant_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CIdentifiant.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Same slip lookup as Button3. The earlier rows of tmpachat are deleted first, so only this
    ''' slip's lines remain. FPA24 is always opened, whatever defImp is.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        connect17()
        Call initAch()

        xnbre1 = 0
        Dim NumB As Integer = 0
        Dim NumBord As String = ""
        Dim NumDord As String = ""

        ' The slip key is built exactly as in Button3, including the same handling of empty or
        ' over-long input.
        NumBord = InputBox("Donnez le N° de Bordereau: ", "Impression")
        NumB = Val(NumBord)
        Select Case Len(NumBord)
            Case 1
                NumDord = "A0000" & NumBord & "/" & Mid(Year(Today), 3, 2)
            Case 2
                NumDord = "A000" & NumBord & "/" & Mid(Year(Today), 3, 2)
            Case 3
                NumDord = "A00" & NumBord & "/" & Mid(Year(Today), 3, 2)
            Case 4
                NumDord = "A0" & NumBord & "/" & Mid(Year(Today), 3, 2)
            Case 5
                NumDord = "A" & NumBord & "/" & Mid(Year(Today), 3, 2)
        End Select

        ' Same two-condition lookup as Button3. Here cnx is used for both queries without a second
        ' connect17 call in between.
        sql = "select * from Achat where NumBT=? AND NumBorderau=" & NumB & ""
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        cmd1.Parameters.AddWithValue("@NumBT", NumDord)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Achat")

        dtt1 = dts1.Tables("Achat")
        nb3 = dtt1.Rows.Count

        sql = "select * from tmpachat"
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "tmpachat")
        dtt = dts.Tables("tmpachat")

        nb4 = dtt.Rows.Count

        ' Deletion works as in Button3. Update removes the marked rows, leaving the table empty
        ' before the copy loop.
        If dtt.Rows.Count > 0 Then
            For i = 0 To dtt.Rows.Count - 1
                dtt.Rows(i).Delete()
            Next i
            cmdb = New OleDbCommandBuilder(dta)
            dta.Update(dts, "tmpachat")
        End If

        ' nb3 equals the row count of dtt1, so each Achat row is copied exactly once.
        For i = 0 To nb3 - 1
            dtr = dts.Tables("tmpachat").NewRow
            dtr("DateO") = dtt1.Rows(i)("DateO")
            dtr("Heure") = dtt1.Rows(i)("Heure")
            dtr("Ordre") = dtt1.Rows(i)("Ordre")
            dtr("NatureDevise") = dtt1.Rows(i)("NatureDevise")
            dtr("MontantAcheté") = dtt1.Rows(i)("MontantAcheté")
            dtr("ContreValDH") = dtt1.Rows(i)("ContreValDH")
            dtr("CoursAppliqué") = dtt1.Rows(i)("CoursAppliqué")
            dtr("NumBorderau") = dtt1.Rows(i)("NumBorderau")
            dtr("NumBT") = dtt1.Rows(i)("NumBT")
            dtr("CodeD") = dtt1.Rows(i)("CodeD")
            dtr("NatureMR") = dtt1.Rows(i)("NatureMR")
            dtr("Lieu") = dtt1.Rows(i)("Lieu")
            dtr("Cédants") = dtt1.Rows(i)("Cédants")
            dtr("Client") = dtt1.Rows(i)("Client")
            dtr("Adresse") = dtt1.Rows(i)("Adresse")
            dtr("NatureDotation") = dtt1.Rows(i)("NatureDotation")
            dtr("Autorite") = dtt1.Rows(i)("Autorite")
            dtr("Lieu") = dtt1.Rows(i)("Lieu")
            dtr("Pièce") = dtt1.Rows(i)("Pièce")
            dtr("NID") = dtt1.Rows(i)("NID")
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
            dts.Tables("tmpAchat").Rows.Add(dtr)
        Next i
        ' Saves the copied rows before the blank trailing row is added and saved in a second
        ' Update.
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpAchat")
        ImpDrct = False
        dtr = dts.Tables("tmpAchat").NewRow
        dts.Tables("tmpAchat").Rows.Add(dtr)
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpAchat")
        ImpDrct = False
        ' initAch runs right after Show, with no Application.DoEvents step in between as Button3
        ' has.
        FPA24.Show()
        Call initAch()

    End Sub

    Private Sub CB2B_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB2B.CheckedChanged

    End Sub

    Private Sub RCais1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RCais1.CheckedChanged

    End Sub

    Private Sub RCais2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RCais2.CheckedChanged

    End Sub

    Private Sub RCais3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RCais3.CheckedChanged

    End Sub
End Class
