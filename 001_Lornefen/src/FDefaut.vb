''' <summary>
''' Edits the single row of the Defaut table that holds values such as Banque, Client, Devise, Pays
''' and two email fields. The Devise, Pays and CodeBnk lists are read once when the form loads, and
''' picking an entry copies it into the matching text box, which is what the save button writes
''' back. Button1 refills Defaut, overwrites row 0 from the text boxes, stores it through a command
''' builder and returns to FMenu. Button2 inserts six fixed banks into CodeBnk and BanqueMar when
''' each holds exactly 18 rows. All queries share variables such as cnx, sql, dts1 and dts2, so each
''' step clears its dataset before filling it.
''' </summary>
Public Class FDefaut

    ''' <summary>
    ''' This reloads each time the form is shown, so values saved from this screen show again when it is
    ''' reopened from the menu. Defaut needs at least one row, or Rows(0) throws. A null field also
    ''' throws when assigned to Text.
    ''' </summary>
    Private Sub FDefaut_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' VisibleChanged also fires when the form is hidden, so this exit stops a needless query
        ' on every Hide.
        If Not Me.Visible Then Exit Sub
        sql = "select * from Defaut "
        cmd2 = New OleDb.OleDbCommand(sql)
        dta2 = New OleDb.OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx
        dts2.Clear()
        dta2.Fill(dts2, "Defaut")
        dtt2 = dts2.Tables("Defaut")
        BanqueTextBox.Text = dtt2.Rows(0)("Banque")
        ClientTextBox.Text = dtt2.Rows(0)("Client")
        DeviseTextBox.Text = dtt2.Rows(0)("Devise")
        PaysTextBox.Text = dtt2.Rows(0)("Pays")
        BordA.Text = dtt2.Rows(0)("Bord")
        BordV.Text = dtt2.Rows(0)("Print")
        PRCTextBox.Text = dtt2.Rows(0)("PRC")
        NbreBTextBox.Text = dtt2.Rows(0)("NbreB")
        TEmailS.Text = dtt2.Rows(0)("EmailS")
        TEmailC.Text = dtt2.Rows(0)("EmailC")

        dts.Clear()
    End Sub

    ''' <summary>
    ''' Load runs once per instance, so the lists are filled only on first show, while the Defaut
    ''' values reload on every show.
    ''' </summary>
    Private Sub FDefaut_Load(sender As Object, e As EventArgs) Handles Me.Load
        '''''''''''''''' DEVISE
        sql = "select * from devise order by ordre"
        ' dts1 is reused for all three lists and is cleared before each fill, so each table starts
        ' empty.
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "devise")
        dtt1 = dts1.Tables("devise")
        nb1 = dtt1.Rows.Count
        CDevise.Items.Clear()
        ' With an empty table, nb1 is 0 and the loop does not run, leaving the list empty.
        For i = 0 To nb1 - 1
            ' Rows whose ordre is 20 are left out of the list.
            If dtt1.Rows(i)("ordre") <> 20 Then
                CDevise.Items.Add(dtt1.Rows(i)("Devise"))
            End If
        Next

        ''''''''''''''' PAYS
        sql = "select * from Pays order by pays"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Pays")
        dtt1 = dts1.Tables("Pays")
        nb1 = dtt1.Rows.Count
        CPays.Items.Clear()
        For i = 0 To nb1 - 1
            CPays.Items.Add(dtt1.Rows(i)("pays"))
        Next

        sql = "select * from CodeBnk order by Nom"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "CodeBnk")
        dtt1 = dts1.Tables("CodeBnk")
        nb1 = dtt1.Rows.Count
        CBanque.Items.Clear()
        For i = 0 To nb1 - 1
            CBanque.Items.Add(dtt1.Rows(i)("Nom"))
        Next

        ' The Client choices are four fixed codes, not read from the database.
        CClient.Items.Clear()
        CClient.Items.Add("MR")
        CClient.Items.Add("MRE")
        CClient.Items.Add("ER")
        CClient.Items.Add("ENR")

    End Sub

    ''' <summary>
    ''' Picking a bank only fills the text box; nothing is saved until Button1 writes the text boxes
    ''' to Defaut.
    ''' </summary>
    Private Sub CBanque_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBanque.SelectedIndexChanged
        BanqueTextBox.Text = CBanque.Text
    End Sub

    Private Sub CClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CClient.SelectedIndexChanged
        ClientTextBox.Text = CClient.Text
    End Sub

    Private Sub CDevise_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CDevise.SelectedIndexChanged
        DeviseTextBox.Text = CDevise.Text
    End Sub

    Private Sub CPays_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CPays.SelectedIndexChanged
        PaysTextBox.Text = CPays.Text
    End Sub


    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' The form is hidden, not closed, so the same instance is shown again and reloads when
        ' it becomes visible.
        Me.Hide()
        FMenu.Show()
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        sql = "select * from Defaut "
        cmd2 = New OleDb.OleDbCommand(sql)
        dta2 = New OleDb.OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx
        ' Clearing before the fill makes Rows(0) the row just read from the database, not a row
        ' left from an earlier fill of dts2.
        dts2.Clear()
        dta2.Fill(dts2, "Defaut")
        dtt2 = dts2.Tables("Defaut")
        ' As when loading, only row 0 is written, so Defaut must already hold at least one row.
        dtt2.Rows(0)("Banque") = BanqueTextBox.Text
        dtt2.Rows(0)("Client") = ClientTextBox.Text
        dtt2.Rows(0)("Devise") = DeviseTextBox.Text
        dtt2.Rows(0)("Pays") = PaysTextBox.Text
        dtt2.Rows(0)("Bord") = BordA.Text
        dtt2.Rows(0)("PRC") = PRCTextBox.Text
        dtt2.Rows(0)("NbreB") = NbreBTextBox.Text
        dtt2.Rows(0)("Print") = BordV.Text
        dtt2.Rows(0)("EmailS") = TEmailS.Text
        dtt2.Rows(0)("EmailC") = TEmailC.Text
        ' The command builder creates the UPDATE from the select on dta2; it must be attached
        ' before Update, and the select must return a key column for that command to be built.
        cmdb = New OleDb.OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Defaut")
        dts2.Clear()
        Defaut()
        ' Hiding fires VisibleChanged, which returns at once because the form is no longer
        ' visible.
        Me.Hide()
        FMenu.Show()


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        sql = "select * from CodeBnk "
        dts2.Clear()
        cmd2 = New OleDb.OleDbCommand(sql)
        dta2 = New OleDb.OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx
        dta2.Fill(dts2, "CodeBnk")
        dtt2 = dts2.Tables("CodeBnk")
        ' The insert runs only at exactly 18 rows, so after one run the count is 24 and later
        ' clicks add nothing; any other count also skips it.
        n1 = dtt2.Rows.Count
        If n1 = 18 Then
            ' NewRow takes the columns of the filled CodeBnk table, and Rows.Add marks the row as
            ' Added, so Update sends an INSERT for each of the six.
            dtr = dts2.Tables("CodeBnk").NewRow
            dtr("Nom") = "BANK ASSAFA"
            dtr("codeBnk") = 362
            dtr("code") = 362
            dtr("sigle") = " "
            dts2.Tables("CodeBnk").Rows.Add(dtr)

            dtr = dts2.Tables("CodeBnk").NewRow
            dtr("Nom") = "UMNIA BANK"
            dtr("codeBnk") = 360
            dtr("code") = 360
            dtr("sigle") = " "
            dts2.Tables("CodeBnk").Rows.Add(dtr)

            dtr = dts2.Tables("CodeBnk").NewRow
            dtr("Nom") = "AL AKHDAR BAN"
            dtr("codeBnk") = 365
            dtr("code") = 365
            dtr("sigle") = " "
            dts2.Tables("CodeBnk").Rows.Add(dtr)

            dtr = dts2.Tables("CodeBnk").NewRow
            dtr("Nom") = "BANK AL YOUSR"
            dtr("codeBnk") = 366
            dtr("code") = 366
            dtr("sigle") = " "
            dts2.Tables("CodeBnk").Rows.Add(dtr)

            dtr = dts2.Tables("CodeBnk").NewRow
            dtr("Nom") = "DAR AL AMANE"
            dtr("codeBnk") = 363
            dtr("code") = 363
            dtr("sigle") = " "
            dts2.Tables("CodeBnk").Rows.Add(dtr)

            dtr = dts2.Tables("CodeBnk").NewRow
            dtr("Nom") = "BANK AL TAMWEEL WAL INMA"
            dtr("codeBnk") = 367
            dtr("code") = 367
            dtr("sigle") = " "
            dts2.Tables("CodeBnk").Rows.Add(dtr)

            ' The builder on this adapter supplies the INSERT command that Update needs for the
            ' added rows.
            cmdb2 = New OleDb.OleDbCommandBuilder(dta2)
            dta2.Update(dts2, "CodeBnk")
        End If

        sql = "select * from BanqueMar "
        ' Clearing drops the CodeBnk rows before BanqueMar is filled into the same dataset.
        dts2.Clear()
        cmd2 = New OleDb.OleDbCommand(sql)
        dta2 = New OleDb.OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx
        dta2.Fill(dts2, "BanqueMar")
        dtt2 = dts2.Tables("BanqueMar")
        n1 = dtt2.Rows.Count
        ' The same 18-row rule applies to BanqueMar on its own, so one table can be extended while
        ' the other is not.
        If n1 = 18 Then
            dtr = dts2.Tables("BanqueMar").NewRow
            dtr("Nom") = "BANK ASSAFA"
            dtr("Code") = 362
            dtr("sigle") = " "
            dts2.Tables("BanqueMar").Rows.Add(dtr)

            dtr = dts2.Tables("BanqueMar").NewRow
            dtr("Nom") = "UMNIA BANK"
            dtr("code") = 360
            dtr("sigle") = " "
            dts2.Tables("BanqueMar").Rows.Add(dtr)

            dtr = dts2.Tables("BanqueMar").NewRow
            dtr("Nom") = "AL AKHDAR BAN"
            dtr("code") = 365
            dtr("sigle") = " "
            dts2.Tables("BanqueMar").Rows.Add(dtr)

            dtr = dts2.Tables("BanqueMar").NewRow
            dtr("Nom") = "BANK AL YOUSR"
            dtr("code") = 366
            dtr("sigle") = " "
            dts2.Tables("BanqueMar").Rows.Add(dtr)

            dtr = dts2.Tables("BanqueMar").NewRow
            dtr("Nom") = "DAR AL AMANE"
            dtr("code") = 363
            dtr("sigle") = " "
            dts2.Tables("BanqueMar").Rows.Add(dtr)

            dtr = dts2.Tables("BanqueMar").NewRow
            dtr("Nom") = "BANK AL TAMWEEL WAL INMA"
            dtr("code") = 367
            dtr("sigle") = " "
            dts2.Tables("BanqueMar").Rows.Add(dtr)

            cmdb2 = New OleDb.OleDbCommandBuilder(dta2)
            dta2.Update(dts2, "BanqueMar")

        End If

        ' The message shows whether or not rows were added to either table.
        MsgBox("ok")

    End Sub

    Private Sub TextBox1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        ' Only the keys 0, 1 and backspace, Chr(8), pass through; any other key has its character
        ' replaced.
        If e.KeyChar <> "0" And e.KeyChar <> "1" And e.KeyChar <> Chr(8) Then
            e.KeyChar = ""
        End If
    End Sub


End Class
