' Looks up an Achat record by its slip number, copies it with the establishment header fields into
' the tmpachat table and opens one of four print forms chosen by defDord. It also checks a typed
' ID against ListeNoire before filling customer fields from Client, inserts entered amounts into a
' separate SQL Server Achat table, and reads a quote out of page text. The handlers share
' form-level state: the connection cnx, the adapter and dataset pairs dta/dts and dta1/dts1, and
' flags such as ImpDrct and passG. tmpachat is emptied and refilled before the print form opens.
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.PowerPacks
Partial Public Class FFA
    Inherits System.Windows.Forms.Form


    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        xnbre1 = 0


        Dim X As Integer = 0

        rep = InputBox("Donnez le N° de Bordereau: ", "Impression")
        X = Val(rep)

        ' Pads the typed number to five digits after "A" and appends "/" plus the last two digits
        ' of the current year (characters 3 to 4 of the four-digit year). For example, "42" gives
        ' Len 2, so Case 1 applies and the result is "A00042/yy". Empty input (Case -1) and inputs
        ' of six or more characters match no case and stay as typed.
        Select Case Len(rep) - 1
            Case 0 : rep = "A0000" & rep & "/" & Mid(Year(Today), 3, 2)
            Case 1 : rep = "A000" & rep & "/" & Mid(Year(Today), 3, 2)
            Case 2 : rep = "A00" & rep & "/" & Mid(Year(Today), 3, 2)
            Case 3 : rep = "A0" & rep & "/" & Mid(Year(Today), 3, 2)
            Case 4 : rep = "A" & rep & "/" & Mid(Year(Today), 3, 2)
        End Select

        ' OleDb binds "?" by position, so the "@NumBT" name below is only a label. Rows flagged
        ' Err=True are excluded.
        sql = "select * from Achat where Err=False and NumBT=?"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        cmd1.Parameters.AddWithValue("@NumBT", rep)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        nb3 = dtt1.Rows.Count

        ' Only an exact single match is printed; zero or several matching rows both lead to the
        ' not-found message.
        If nb3 = 1 Then


            sql = "select * from tmpachat"
            dts.Clear()
            cmd = New OleDbCommand(sql)
            dta = New OleDbDataAdapter(cmd)
            cmd.Connection = cnx
            dta.Fill(dts, "tmpachat")
            dtt = dts.Tables("tmpachat")

            nb4 = dtt.Rows.Count
            ' Each row is marked deleted, and the command builder then supplies the DELETE that
            ' Update sends, which empties tmpachat in the database. DataSet table lookups fall
            ' back to a case-insensitive match, so "tmpAchat" and "tmpachat" name the same table
            ' here.
            If nb4 > 0 Then
                For bb = 0 To dtt.Rows.Count - 1
                    dtt.Rows(bb).Delete()
                Next bb
                cmdb = New OleDbCommandBuilder(dta)
                dta.Update(dts, "tmpAchat")
            End If

            dtr = dts.Tables("tmpachat").NewRow()
            ' Columns are copied by ordinal 2 through 39, so both tables must keep the same column
            ' order at those positions. Columns 0 and 1 are not set.
            For aa = 2 To 39
                dtr(aa) = dtt1.Rows(0).Item(aa)
            Next aa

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

            ' Update inserts the filled row. The empty row added next is saved as a second, blank
            ' record.
            dts.Tables("tmpAchat").Rows.Add(dtr)
            'Sauvegarde des Données
            cmdb = New OleDbCommandBuilder(dta)
            dta.Update(dts, "tmpAchat")

            dtr = dts.Tables("tmpAchat").NewRow
            dts.Tables("tmpAchat").Rows.Add(dtr)
            'Sauvegarde des Données
            cmdb = New OleDbCommandBuilder(dta)
            dta.Update(dts, "tmpAchat")
            ' Show is non-modal, so ImpDrct is set back to True right after the form opens, not
            ' when it closes. If defDord is outside 1 to 4, no form is shown.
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

            ImpDrct = True
            passG = True

            initAch()

        Else

            MsgBox("Bordereau introuvable !!")

        End If

    End Sub



    Private Sub CB2B_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CB2B.CheckedChanged


    End Sub

    Private Sub RCais1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RCais1.CheckedChanged

    End Sub

    Private Sub RCais2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RCais2.CheckedChanged

    End Sub

    Private Sub RCais3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RCais3.CheckedChanged

    End Sub
    Private Sub TIdentifiant_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TIdentifiant.KeyPress
        xCIN = UCase(TIdentifiant.Text)


        ' KeyPress runs before the key is applied, so on Enter the Text already holds the full
        ' typed ID. A match in ListeNoire stops the lookup before Client is read.
        If xCIN <> "" And e.KeyChar = Chr(13) Then
            sql = "select * from ListeNoire where UCase(CIN)= ?"
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            cmd1.Parameters.AddWithValue("@CIN", xCIN)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "ListeNoire")
            dtt1 = dts1.Tables("ListeNoire")
            nb1 = dtt1.Rows.Count

            If nb1 > 0 Then
                MsgBox("Cette personne est dans la liste Noire !!!")
                Exit Sub
            End If


            ' Descending Num puts the highest-numbered matching client first, so that is the one
            ' whose fields are filled.
            sql = "select * from Client where UCase(CNI)= ? ORDER BY Num DESC"
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            cmd1.Parameters.AddWithValue("@CNI", xCIN)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Client")
            dtt1 = dts1.Tables("Client")
            nb1 = dtt1.Rows.Count

            ' From here on, any runtime error, such as assigning a null field to a Text property,
            ' is skipped and execution continues at the next statement.
            On Error Resume Next
            For i = 0 To nb1 - 1
                If (Not IsDBNull(dtt1.Rows(i).Item("CNI"))) And (UCase(dtt1.Rows(i).Item("CNI")) = UCase(xCIN)) Then
                    ClientTextBox.Text = dtt1.Rows(i).Item("nom")
                    TAdresseC.Text = dtt1.Rows(i).Item("Adresse")
                    PièceTextBox.Text = dtt1.Rows(i).Item("Passport")
                    Exit For
                End If
            Next
        Else

        End If

    End Sub

    Private Sub TIdentifiant_TextChanged(sender As System.Object, e As System.EventArgs) Handles TIdentifiant.TextChanged

    End Sub


    ''' <summary>
    ''' Uses its own SQL Server connection with Windows authentication rather than cnx. The three
    ''' values are sent as the text boxes' strings, and the server converts them to the column
    ''' types.
    ''' </summary>
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Dim connexionSQLServer As New System.Data.SqlClient.SqlConnection("Data Source=server01.example\sqlexpress;Initial Catalog=Change22;Integrated Security=True")  'On déclare une connexion
        Dim commande As SqlClient.SqlCommand                                            'On déclare une commande
        commande = New System.Data.SqlClient.SqlCommand() 'On instancie la commande
        commande.CommandType = CommandType.Text
        Dim x As Double = 0
        Dim y As Double = 0
        commande.CommandText = "INSERT Achat (Montant, CoursA,ContreV) VALUES (@Montant ,@CoursA ,@ContreV )"
        commande.Parameters.AddWithValue("@Montant", MontantAchetéTextBox.Text)
        commande.Parameters.AddWithValue("@CoursA", CoursAppliquéTextBox.Text)
        commande.Parameters.AddWithValue("@ContreV", ContreValDHTextBox.Text)
        commande.Connection = connexionSQLServer                                                                   'On lie la connexion à la commande
        ' Finally closes and disposes even when ExecuteNonQuery throws. The exception still
        ' propagates, so the message below is only shown after a successful insert.
        Try
            connexionSQLServer.Open()                                                                                  'On ouvre la connexion
            commande.ExecuteNonQuery()                                                                                 'On exécute la commande
        Finally
            connexionSQLServer.Close()
            commande.Dispose()
            connexionSQLServer.Dispose()
        End Try

        MsgBox("c bon")

    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click

        Dim entry As HtmlElement
        Dim Zm As String
        ' Scans every element of the loaded page and keeps the first one whose data-test attribute
        ' equals the label.
        For Each el As HtmlElement In WebBrowser1.Document.All
            If el.GetAttribute("data-test") = "EUR/MAD - Euro Dirham marocain" Then
                entry = el
                Exit For
            End If
        Next

        Zm = entry.InnerText

        Dim u As String
        u = "instrument-price-last"
        Dim te As String
        te = TextBox2.Text
        ' Exit For ends the loop after its first pass, so the marker search runs once.
        For j = 0 To Len(te) - 1
            ' InStr gives a 1-based position, or 0 when the marker is absent, in which case
            ' nothing is shown.
            yy = InStr(te, u)
            If yy > 0 Then
                ' The marker is 21 characters long, so characters 24 to 30 of the 30-character
                ' slice begin two characters after the marker ends. For example, a marker found at
                ' position 100 shows characters 123 to 129 of the text.
                zz = Mid(te, yy, 30)
                zz = Mid(zz, 24, 7)
                MsgBox(zz)
            End If
            Exit For
        Next j


    End Sub

    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub

    Private Sub TextBox3_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox3.TextChanged

    End Sub
End Class
