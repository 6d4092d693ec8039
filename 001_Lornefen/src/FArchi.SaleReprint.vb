Partial Public Class FArchi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reprints one sale slip. It asks for a slip number and expands it to the stored "V#####/yy"
    ''' format. It then clears the tmpvente staging table, copies the matching Vente row and the
    ''' establishment details into tmpvente, and opens the print form chosen by defDord.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        On Error GoTo ErrImpression
        ' For a year other than the current one, connectAncien is called with that year, because
        ' the Vente query further down reads through cnx1 in that case.
        If Val(Tan.Text) = Year(Today) Then
        Else
            xan = Val(Tan.Text)
            connectAncien(xan)
        End If

        xnbre1 = 0
        rep = InputBox("Donnez le N° de Bordereau: ", "Impression", "")

        Dim x As Integer
        x = Val(rep)
        ' Pads the typed number to five digits after "V" and appends the last two digits of xan,
        ' so typing "42" gives "V00042/" plus those two digits. Input longer than five characters
        ' is kept as typed, and a cancelled or empty prompt leaves rep empty, so the whole block
        ' below is skipped.
        Select Case Len(rep)
            Case 1
                rep = "V0000" & rep & "/" & Mid(xan, 3, 2)
            Case 2
                rep = "V000" & rep & "/" & Mid(xan, 3, 2)
            Case 3
                rep = "V00" & rep & "/" & Mid(xan, 3, 2)
            Case 4
                rep = "V0" & rep & "/" & Mid(xan, 3, 2)
            Case 5
                rep = "V" & rep & "/" & Mid(xan, 3, 2)
        End Select

        If rep <> "" Then

            ' Called before the establishment variables (xEtablis, AdressEtab and the rest) are
            ' copied into the staged row below.
            Etab()

            ' tmpvente is always read and written through cnx, whatever year is chosen.
            sql = "select * from tmpvente order by Heure"
            dts1.Clear()
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "tmpvente")
            dtt1 = dts1.Tables("tmpvente")
            nb1 = dtt1.Rows.Count
            ' Each staged row is marked deleted, and the command builder then generates the DELETE
            ' statements that Update sends, which leaves the table empty before the new slip is
            ' staged.
            If nb1 > 0 Then
                For i As Object = 0 To nb1 - 1
                    dtt1.Rows(i).Delete()
                Next
                cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
                dta1.Update(dts1, "tmpvente")

            End If

            ' OleDb binds the ? placeholder by position, so the parameter name is ignored and only
            ' the padded slip number matters; rows flagged Err are excluded.
            sql = "select * from Vente where Err=False and NumBT= ?"
            dts.Clear()
            cmd = New OleDb.OleDbCommand(sql)
            cmd.Parameters.AddWithValue("@NumBT", rep)

            dta = New OleDb.OleDbDataAdapter(cmd)
            ' The current year reads from cnx and any other year from cnx1, matching the
            ' connection chosen at the top.
            If Val(Tan.Text) = Year(Today) Then
                cmd.Connection = cnx
            Else
                cmd.Connection = cnx1
            End If

            dta.Fill(dts, "Vente")
            dtt = dts.Tables("Vente")
            nb = dtt.Rows.Count
            If nb = 0 Then
                MsgBox("Bordereau introuvable: " & rep, MsgBoxStyle.Exclamation, "Impression")
                Exit Sub
            End If



            dtr = dts1.Tables("tmpvente").NewRow


            ' Copies columns 2 through 39 by position from the first matching Vente row only, so
            ' both tables must keep the same column order in that range; columns 0 and 1 keep
            ' their defaults.
            For k As Integer = 2 To 39
                dtr(k) = dtt.Rows(0)(k)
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
            dts1.Tables("tmpvente").Rows.Add(dtr)
            cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "tmpvente")

            ' A second, blank row is appended and saved after the slip row.
            dtr = dts1.Tables("tmpvente").NewRow()
            dts1.Tables("tmpvente").Rows.Add(dtr)
            cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "tmpvente")

            ImpDrct = False
            ImpDrct = False

            ' defDord picks one of four print forms; any value outside 1 to 4 shows none.
            If defDord = 1 Then
                FPV.Show()
            End If
            If defDord = 2 Then
                FPVP.Show()
            End If
            If defDord = 3 Then
                FPVB1.Show()
            End If
            If defDord = 4 Then
                FPVP1B.Show()
            End If





        End If
        Exit Sub
ErrImpression:
        MsgBox(Err.Description, MsgBoxStyle.Critical, "Impression")
    End Sub

    ''' <summary>
    ''' Reveals the inputs for the purchase listing and prefills TMOIS with the year of TDate1, so
    ''' by default the whole year is listed.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Tcc.Visible = True
        Tcc.Focus()
        TMT.Visible = True
        TMOIS.Visible = True
        TMOIS.Text = Year(DateValue(Me.TDate1.Text))


    End Sub

    Private Sub Tcc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tcc.KeyPress

    End Sub

    Private Sub Tcc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tcc.TextChanged

    End Sub

    Private Sub TMT_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TMT.KeyPress

        Dim xjr, x1 As Integer
        ' Runs only when Enter is pressed in TMT; TMT holds the minimum purchased amount.
        If e.KeyChar = Chr(13) Then
            xmontant = Val(TMT.Text)


            connect17()

            Etab()

            FMenu.tmpA()

            sql = "select * from tmpachat"
            dts1.Clear()
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "tmpachat")
            dtt1 = dts1.Tables("tmpachat")
            nb1 = dtt1.Rows.Count
            x1 = 0
            ' A four-character entry is treated as a year. Anything else goes through DateValue
            ' and is treated as a single day, whose year then selects the database.
            If Len(TMOIS.Text) = 4 Then
                xjr = Val(TMOIS.Text)
                x1 = 1

            Else
                xdat1 = DateValue(TMOIS.Text)
                x1 = 2
                xjr = Year(xdat1)

            End If

            ' x1 = 1 lists every purchase of at least xmontant; x1 = 2 also restricts to the day
            ' xdat1, compared as text after CDate.
            If x1 = 1 Then sql = "select * from Achat where MontantAcheté>= " & xmontant & " Order by Heure"
            If x1 = 2 Then sql = "select * from Achat where MontantAcheté>= " & xmontant & " and CDate(DateO)='" & xdat1 & "' Order by Heure"


            dts.Clear()
            cmd = New OleDb.OleDbCommand(sql)
            dta = New OleDb.OleDbDataAdapter(cmd)
            ' The current year reads Achat through cnx; any other year opens that year's archive
            ' with connectAncien and reads through cnx1.
            If xjr = Year(Today) Then
                connect17()
                cmd.Connection = cnx
            End If

            If xjr <> Year(Today) Then
                connectAncien((xjr))
                cmd.Connection = cnx1
            End If
            dta.Fill(dts, "Achat")
            dtt = dts.Tables("Achat")
            nb = dtt.Rows.Count

            Dim num As String = ""
            Dim Xnum As Integer = 0

            If nb > 0 Then
                Xnum = dtt.Rows(0)("Numborderau")
            End If

            ' Each purchase row is copied field by field, with the establishment details added,
            ' into tmpachat. All of them are saved in the single Update after the loop. No rows
            ' are cleared here before they are appended.
            For i As Integer = 0 To dtt.Rows.Count - 1

                dtr1 = dts1.Tables("tmpachat").NewRow


                dtr1("DateO") = dtt.Rows(i)("DateO")
                dtr1("Heure") = dtt.Rows(i)("Heure")
                dtr1("NatureDevise") = dtt.Rows(i)("NatureDevise")
                dtr1("MontantAcheté") = dtt.Rows(i)("MontantAcheté")
                dtr1("CoursAppliqué") = dtt.Rows(i)("CoursAppliqué")
                dtr1("ContreValDH") = dtt.Rows(i)("ContreValDH")
                dtr1("Numborderau") = dtt.Rows(i)("Numborderau")
                dtr1("NumBT") = dtt.Rows(i)("NumBT")


                Xnum = Xnum + 1

                dtr1("Ordre") = dtt.Rows(i)("Ordre")
                dtr1("CodeD") = dtt.Rows(i)("CodeD")
                dtr1("Client") = dtt.Rows(i)("Client")
                dtr1("Pièce") = dtt.Rows(i)("Pièce")
                dtr1("Cédants") = dtt.Rows(i)("Cédants")

                dtr1("NomEtab") = xEtablis
                dtr1("AdressEtab") = AdressEtab
                dtr1("NumAutorise") = codEtablis
                dtr1("VilleEtab") = xvilleE
                dtr1("Tél") = xTel
                dtr1("Fax") = xFax
                dtr1("RC") = xRC
                dtr1("IF") = xIF
                dtr1("ICE") = xICE
                dtr1("CNSS") = xCNSS
                dtr1("patente") = xPatente
                dtr1("Compte") = xCompte
                dtr1("Capital") = XCapital
                dts1.Tables("tmpachat").Rows.Add(dtr1)
            Next

            cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "tmpachat")

            xjr = Val(Tan.Text)
            ' FB20 is shown only after tmpachat has been saved.
            FB20.Show()

        End If

    End Sub

    Private Sub TMT_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMT.TextChanged

    End Sub

    Private Sub TMOIS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMOIS.TextChanged

    End Sub

    ''' <summary>
    ''' The work is delegated entirely to dtail.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        dtail()

    End Sub

    Private Sub TBonA1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBonA1.TextChanged

    End Sub
End Class
