' Handles a purchase form. Pressing Enter in the identifier box first checks the ListeNoire table,
' then fills the client's name, address and passport from the Client table over the shared OleDb
' connection. A button inserts the amount, applied rate and counter-value into the Achat table
' over its own SQL Server connection. A timer copies four rate variables into the rate boxes, and
' the margin box derives the applied rate from the box chosen by xordre.
Imports System.Data.SqlClient
Imports System.Data.OleDb

Partial Public Class FAchat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The identifier is uppercased and compared with UCase of the column, so matching ignores case
    ''' in both queries.
    ''' </summary>
    Private Sub TIdentifiant_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TIdentifiant.KeyPress
        'on verifie que le CIN n'existe pas déja dans la listeNoire
        xCIN = UCase(TIdentifiant.Text)
        If xCIN <> "" Then
            ' Only Enter, character 13, starts the lookups. An empty box has already been skipped
            ' above.
            If e.KeyChar = Chr(13) Then
                'deja client ?
                sql = "select * from ListeNoire where UCase(CIN)= ?"
                ' The shared dataset is cleared before each Fill so rows from an earlier query are
                ' not mixed into the table read next.
                dts1.Clear()
                cmd1 = New OleDbCommand(sql)
                cmd1.Parameters.AddWithValue("@CIN", xCIN)
                dta1 = New OleDbDataAdapter(cmd1)
                cmd1.Connection = cnx
                dta1.Fill(dts1, "ListeNoire")
                dtt1 = dts1.Tables("ListeNoire")
                nb1 = dtt1.Rows.Count
                ' A blacklisted identifier shows the warning and returns before the Client query,
                ' so the client fields keep their previous values.
                If nb1 > 0 Then
                    MsgBox("Cette personne est dans la liste Noire !!!")
                    Exit Sub
                End If

                ' Sorting by Num descending puts the highest Num first, so when several rows share
                ' the identifier, the Exit For below keeps that one.
                sql = "select * from Client where UCase(CNI)= ? ORDER BY Num DESC"
                dts1.Clear()
                cmd1 = New OleDbCommand(sql)
                cmd1.Parameters.AddWithValue("@CNI", xCIN)
                dta1 = New OleDbDataAdapter(cmd1)
                cmd1.Connection = cnx
                dta1.Fill(dts1, "Client")
                dtt1 = dts1.Tables("Client")
                nb1 = dtt1.Rows.Count
                ' From here on, a failing assignment is skipped and the next line still runs.
                On Error Resume Next
                For i = 0 To nb1 - 1
                    If Not IsDBNull(dtt1.Rows.Item(i)!CNI) And UCase(dtt1.Rows.Item(i)!CNI) = UCase(xCIN) Then
                        Me.ClientTextBox.Text = dtt1.Rows.Item(i)!nom.ToString()
                        Me.TAdresseC.Text = dtt1.Rows.Item(i)!Adresse.ToString()
                        Me.PièceTextBox.Text = dtt1.Rows.Item(i)!Passport.ToString()
                        Exit For
                    End If
                Next
            Else
            End If
        End If

    End Sub

    Private Sub TIdentifiant_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TIdentifiant.TextChanged


    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' This local connection hides the shared OleDb one. It is opened only for the insert and
        ' closed in Finally even when ExecuteNonQuery throws.
        Dim cnx = New SqlConnection _
       ("Data Source=sqlhost.example\sqlexpress;Initial Catalog=Change22;Integrated Security=True")
        Dim insertCommand As SqlCommand

        insertCommand = New SqlCommand()

        insertCommand.CommandType = CommandType.Text


        Dim PrixAchat, montant As Double

        PrixAchat = 0.0
        montant = 0.0




        insertCommand.CommandText = "INSERT Achat (Montant, CoursA,ContreV) VALUES (@Montant ,@CoursA ,@ContreV )"
        ' The three parameters carry the text boxes' strings as they are; no numeric conversion
        ' happens here.
        insertCommand.Parameters.AddWithValue("@Montant", MontantAchetéTextBox.Text)
        insertCommand.Parameters.AddWithValue("@CoursA", CoursAppliquéTextBox.Text)
        insertCommand.Parameters.AddWithValue("@ContreV", ContreValDHTextBox.Text)
        insertCommand.Connection = cnx
        Try
            cnx.Open()
            insertCommand.ExecuteNonQuery()
        Finally
            cnx.Close()
        End Try

        ' Reached only when the insert did not throw, because an exception leaves the method after
        ' Finally runs.
        MsgBox("c bon")

    End Sub


    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim VariableEuro As System.Windows.Forms.HtmlElement = Nothing
        ' Scans every element of the loaded page and keeps the first whose data-test attribute
        ' equals the EUR/MAD label.
        For Each el As System.Windows.Forms.HtmlElement In WebBrowser1.Document.All
            If el.GetAttribute("data-test") = "EUR/MAD - Euro Dirham marocain" Then
                VariableEuro = el
                Exit For
            End If
        Next
        Dim element As String
        Dim tst As String = VariableEuro.InnerText
        Dim x As String = "instrument-price-last"
        element = TextBox2.Text
        ' Exit For makes the body run at most once. An empty TextBox2 gives zero passes.
        For j = 0 To Len(element) - 1

            ' If the marker is absent, InStr returns 0 and nothing is shown.
            yy = InStr(element, x)
            If yy > 0 Then
                ' The marker is 21 characters long. Taking 30 characters from it and then 7 from
                ' position 24 skips the marker plus the two characters after it, returning
                ' characters 24 to 30 of the slice.
                zz = Mid(element, yy, 30)
                zz = Mid(zz, 24, 7)
                MsgBox(zz)
            End If
            Exit For
        Next

    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged

    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Each tick refreshes the boxes from the shared rate variables, so the margin calculation
        ' below reads the latest rates.
        TextEUR.Text = COUREUR
        TextUSD.Text = COURUSD
        TextGBP.Text = COURGBP
        TextCHF.Text = COURCHF
    End Sub

    Private Sub Textmrg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Textmrg.TextChanged

        If Textmrg.Text <> "" Then


            ' xordre picks the currency: 0 EUR, 1 USD, 3 GBP, 5 CHF. Any other value leaves the
            ' applied rate unchanged. The margin is in hundredths, so a rate of 10.85 with margin
            ' 5 gives 10.80. Val turns non-numeric text into 0.
            If xordre = 0 Then
                CoursAppliquéTextBox.Text = Val(TextEUR.Text) - Val(Textmrg.Text) / 100
            End If

            If xordre = 1 Then
                CoursAppliquéTextBox.Text = Val(TextUSD.Text) - Val(Textmrg.Text) / 100
            End If
            If xordre = 3 Then
                CoursAppliquéTextBox.Text = Val(TextGBP.Text) - Val(Textmrg.Text) / 100
            End If

            If xordre = 5 Then
                CoursAppliquéTextBox.Text = Val(TextCHF.Text) - Val(Textmrg.Text) / 100
            End If
        Else
            ' Clearing the margin restores the rate stored in xcours.
            CoursAppliquéTextBox.Text = xcours
        End If

    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick


    End Sub
End Class
