' Builds a three-year comparison of monthly amounts for the chart form, and prints a purchase
' slip. Button2_Click loads the shared Courbes table into dts2 and dtt2 through dta2. It then
' calls crb1, crb2 and crb for the year two back, the previous year and the current year. crb2
' writes monthly sums into Courbes and yearly totals into tabMt, which the handler shows on
' FCourbe. Button3_Click copies one slip from the chosen year's Achat table into tmpachat and
' opens the print form picked by defDord.
Imports System.Data.OleDb
Partial Public Class FArchi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sums ContreValDH per calendar month for year cc from Achat, Vente and Banque into Courbes
    ''' columns Mois9, Mois10 and Mois11. It sets tabMt(3) to the Achat total, tabMt(4) to Vente
    ''' plus Banque, and tabMt(5) to their difference. Example: Achat 1000, Vente 1500 and Banque
    ''' 200 give tabMt(4) = 1700 and tabMt(5) = 700. dta2, dts2 and dtt2 must already hold Courbes
    ''' when this runs.
    ''' </summary>
    Sub crb2(ByVal cc)
        Dim a, ua, ub, uc, b, ud, ue
        Dim rt(4, 16)


        a = cc
        ' A past year is read from its own ChangeG.mdb in a folder named after the year under the
        ' startup path; the current year uses the main ChangeG.mdb. If the archive file is absent,
        ' the sub returns with tabMt and Courbes unchanged.
        If a <> Year(Today) Then
            Dim F As String
            F = Dir(Application.StartupPath & "\" & a & "\ChangeG.mdb", FileAttribute.Normal)
            trouve = False
            If F <> "" Then
                conn1 = "provider = microsoft.jet.oledb.4.0 ; data source = " & Application.StartupPath & "\" & a & "\ChangeG.mdb;"
                cnx1 = New OleDbConnection
                cnx1.ConnectionString = conn1
                cnx1.Open()
                trouve = True
            Else
                MsgBox("Archive non Trouvé !!")
                Exit Sub
            End If

        Else
            conn1 = "provider = microsoft.jet.oledb.4.0 ; data source = " & Application.StartupPath & "\ChangeG.mdb;"
            cnx1 = New OleDbConnection
            cnx1.ConnectionString = conn1
            cnx1.Open()
        End If

        sql = "select * from Achat"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dts1.Clear()
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        nb = dtt1.Rows.Count
        Dim i As Decimal, j As Integer
        i = 0
        tabMt(3) = 0
        ' Month() ignores the year, so every row in the table counts toward its month. Row j-1 of
        ' dtt2 is taken as month j, so Courbes needs at least 12 rows in month order. The table is
        ' written back after each month.
        For j = 1 To 12
            i = 0
            For p = 0 To nb - 1
                If Month(dtt1.Rows(p).Item("DateO")) = j Then
                    i = i + dtt1.Rows(p).Item("ContreValDH")
                End If
            Next
            dtt2.Rows(j - 1).Item("Mois9") = i
            ' A command builder is attached to dta2 so that Update can generate the commands that
            ' save the changed Courbes row.
            cmdb2 = New OleDbCommandBuilder(dta2)
            dta2.Update(dts2, "Courbes")
            tabMt(3) = tabMt(3) + i
        Next


        sql = "select * from Vente"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1

        dts1.Clear()
        dta1.Fill(dts1, "Vente")
        dtt1 = dts1.Tables("Vente")
        nb = dtt1.Rows.Count
        b = nb
        aa = 1
        tabMt(4) = 0
        For j = 1 To 12
            i = 0
            For z = 0 To nb - 1
                If Month(dtt1.Rows(z).Item("DateO")) = j Then
                    i = i + dtt1.Rows(z).Item("ContreValDH")
                End If
            Next

            dtt2.Rows(j - 1).Item("Mois10") = i
            cmdb2 = New OleDbCommandBuilder(dta2)
            dta2.Update(dts2, "Courbes")
            tabMt(4) = tabMt(4) + i
        Next

        sql = "select * from Banque"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1

        dts1.Clear()
        dta1.Fill(dts1, "Banque")
        dtt1 = dts1.Tables("Banque")
        nb = dtt1.Rows.Count
        b = nb
        aa = 1
        For j = 1 To 12

            i = 0
            For y = 0 To nb - 1
                If Month(dtt1.Rows(y).Item("DateO")) = j Then
                    i = i + dtt1.Rows(y).Item("ContreValDH")


                End If
            Next


            dtt2.Rows(j - 1).Item("Mois11") = i
            cmdb2 = New OleDbCommandBuilder(dta2)
            dta2.Update(dts2, "Courbes")
            ' Banque amounts go into the same total as Vente, so tabMt(4) covers both.
            tabMt(4) = tabMt(4) + i


        Next
        tabMt(5) = tabMt(4) - tabMt(3)
        cnx1.Close()

    End Sub
    ''' <summary>
    ''' Sets the three years shown: the current year minus two, minus one, and the current year. It
    ''' loads Courbes, fills it through the three crb calls, adds the per-row sums and saves. It
    ''' then shows FCourbe with the years as legend texts and the tabMt totals in its labels.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim a, b, c As Integer
        c = Year(Today)
        a = c - 2
        b = c - 1
        Dim i As Integer
        i = 0
        xan1 = a
        xan2 = b
        xan3 = c

        sql = "select * from Courbes "
        dts2.Clear()
        cmd2 = New OleDbCommand(sql)
        dta2 = New OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx

        ' Courbes must be loaded before the crb calls, because crb2 writes into dtt2 and saves
        ' through dta2.
        dta2.Fill(dts2, "Courbes")
        dtt2 = dts2.Tables("Courbes")
        n1 = dtt2.Rows.Count
        crb1(a)
        crb2(b)
        crb(c)

        For n As Integer = 0 To dtt2.Rows.Count - 1


            ' Each row gets a sum of two columns. For the previous year, Mois12 is Vente plus
            ' Banque, which matches how crb2 builds tabMt(4).
            dtt2.Rows(n).Item("Mois4") = dtt2.Rows(n).Item("Mois2") + dtt2.Rows(n).Item("Mois3")
            dtt2.Rows(n).Item("Mois8") = dtt2.Rows(n).Item("Mois6") + dtt2.Rows(n).Item("Mois7")
            dtt2.Rows(n).Item("Mois12") = dtt2.Rows(n).Item("Mois10") + dtt2.Rows(n).Item("Mois11")

        Next

        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Courbes")

        FCourbe.Chart1.Series(0).LegendText = xan1
        FCourbe.Chart1.Series(1).LegendText = xan2
        FCourbe.Chart1.Series(2).LegendText = xan3


        FCourbe.Chart2.Series(0).LegendText = xan1
        FCourbe.Chart2.Series(1).LegendText = xan2
        FCourbe.Chart2.Series(2).LegendText = xan3

        ' Each year's label shows three consecutive tabMt slots, labelled purchases, sales and
        ' commission. For the previous year these are slots 3 to 5, which crb2 sets.
        FCourbe.Label1.Text = "Achats  " & xan1 & " : " & tabMt(0) & vbLf & vbCr & "Ventes  " & xan1 & " : " & tabMt(1) & vbLf & vbCr & "Commis " & xan1 & " : " & tabMt(2)
        FCourbe.Label2.Text = ""
        FCourbe.Label3.Text = ""
        FCourbe.Label4.Text = "Achats  " & xan2 & " : " & tabMt(3) & vbLf & vbCr & "Ventes  " & xan2 & " : " & tabMt(4) & vbLf & vbCr & "Commis " & xan2 & " : " & tabMt(5)

        FCourbe.Label5.Text = ""
        FCourbe.Label6.Text = ""
        FCourbe.Label7.Text = "Achats  " & xan3 & " : " & tabMt(6) & vbLf & vbCr & "Ventes  " & xan3 & " : " & tabMt(7) & vbLf & vbCr & "Commis " & xan3 & " : " & tabMt(8)
        FCourbe.Label8.Text = ""
        FCourbe.Label9.Text = ""
        FCourbe.Show()

    End Sub


    ''' <summary>
    ''' Asks for a slip number and copies the matching Achat row, with the establishment details,
    ''' into tmpachat. It then opens the print form chosen by defDord.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim j, n As Integer
        ' For a year other than the current one, connectAncien is called with that year, and Achat
        ' is later read through cnx1 instead of cnx.
        If Val(Tan.Text) = Year(Today) Then
        Else
            xan = Val(Tan.Text)
            connectAncien(xan)
        End If


        xnbre1 = 0
        rep = InputBox("Donnez le N° de Bordereau: ", "Impression")
        j = Val(rep)
        ' Val gives 0 for an empty or non-numeric answer, so cancelling the prompt does nothing.
        If j > 0 Then
            Etab()


            FMenu.tmpA()
            sql = "select * from tmpachat order by Heure"
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "tmpachat")
            dtt1 = dts1.Tables("tmpachat")
            nb1 = dtt1.Rows.Count

            ' The slip number passes through Val, so only a number enters the SQL text. Rows
            ' flagged Err are excluded.
            sql = "select * from Achat where Err=False and NumBorderau=  " & j & " "
            dts.Clear()
            cmd = New OleDbCommand(sql)
            dta = New OleDbDataAdapter(cmd)

            If Val(Tan.Text) = Year(Today) Then
                cmd.Connection = cnx
            Else
                cmd.Connection = cnx1
            End If
            dta.Fill(dts, "Achat")
            dtt = dts.Tables("Achat")
            nb = dtt.Rows.Count
            If nb = 0 Then
                MsgBox("Bordereau non Trouvé !!")
                Exit Sub
            End If
            dtr = dts1.Tables("tmpachat").NewRow
            ' Columns 2 to 39 are copied by position, so Achat and tmpachat must share that column
            ' order. Rows(0) is the first matching slip.
            For i As Integer = 2 To 39

                dtr.Item(i) = dtt.Rows(0).Item(i)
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

            ' A second, empty row is added after the slip row, and the Update writes both to
            ' tmpachat.
            dts1.Tables("tmpachat").Rows.Add(dtr)
            dtr = dts1.Tables("tmpachat").NewRow()
            dts1.Tables("tmpachat").Rows.Add(dtr)
            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "tmpachat")

            ImpDrct = False
            ImpDrct = False


            ' defDord selects which of four print forms shows the slip; any other value opens
            ' none.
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

    End Sub

End Class
