Public Class FEtablis
    ''' <summary>
    ''' Load fires once when the form is first shown, so the boxes are read from the table
    ''' then and later edits are kept when the form regains focus.
    ''' </summary>
    Private Sub FEtablis_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Clearing first keeps Fill from adding rows beside those of an earlier load.
        dts1.Clear()
        sql = "select * from etablis"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = Module1.cnx
        dta1.Fill(dts1, "etablis")
        'displaying data of the first row ie row no 0
        dtt = dts1.Tables("etablis")
        nb = dtt.Rows.Count

        '------------------------
        'Code p/ lire les données depuis la base vers les Ctrl
        '------------------------
        On Error Resume Next
        ' With On Error Resume Next, a null column makes its string conversion fail and leaves
        ' that box unchanged. An empty table leaves every box unchanged.
        NometabTextBox.Text = dtt.Rows(0).Item("nometab")
        AdresseTextBox.Text = dtt.Rows(0).Item("Adresse")
        VilleTextBox.Text = dtt.Rows(0).Item("ville")
        TéléphoneTextBox.Text = dtt.Rows(0).Item("téléphone")
        FaxeTextBox.Text = dtt.Rows(0).Item("faxe")
        NumautoriseTextBox.Text = dtt.Rows(0).Item("numautorise")
        PatenteTextBox.Text = dtt.Rows(0).Item("patente")
        CNSSTextBox.Text = dtt.Rows(0).Item("CNSS")
        RCTextBox.Text = dtt.Rows(0).Item("RC")
        IFTextBox.Text = dtt.Rows(0).Item("IF")
        CapitalTextBox.Text = dtt.Rows(0).Item("Capital")
        CompteTextBox.Text = dtt.Rows(0).Item("Compte")
        ICETextBox.Text = dtt.Rows(0).Item("ICE")
    End Sub

    Private Sub FEtablis_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub EtablisBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs)
        On Error Resume Next
        Validate()
        Update()
    End Sub

    Private Sub EtablisBindingNavigator_RefreshItems(sender As Object, e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click


        dts1.Clear()
        sql = "select * from etablis"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "etablis")
        'displaying data of the first row ie row no 0
        dtt = dts1.Tables("etablis")
        ' Needs at least one row in etablis, since only row 0 is written back.
        nb = dtt.Rows.Count

        '------------------------
        'Code p/ Enregistrer les données vers la base  (2eme partie)
        '------------------------
        dtt.Rows(0).Item("nometab") = (NometabTextBox.Text)
        dtt.Rows(0).Item("Adresse") = (AdresseTextBox.Text)
        dtt.Rows(0).Item("ville") = (VilleTextBox.Text)
        dtt.Rows(0).Item("téléphone") = (TéléphoneTextBox.Text)
        dtt.Rows(0).Item("faxe") = (FaxeTextBox.Text)
        dtt.Rows(0).Item("numautorise") = (NumautoriseTextBox.Text)
        dtt.Rows(0).Item("patente") = (PatenteTextBox.Text)
        dtt.Rows(0).Item("CNSS") = (CNSSTextBox.Text)
        dtt.Rows(0).Item("RC") = (RCTextBox.Text)
        dtt.Rows(0).Item("IF") = (IFTextBox.Text)
        dtt.Rows(0).Item("Capital") = (CapitalTextBox.Text)
        dtt.Rows(0).Item("Compte") = (CompteTextBox.Text)
        dtt.Rows(0).Item("ICE") = (ICETextBox.Text)

        ' The builder makes the UPDATE command from the select, which requires the table to have a
        ' primary key or unique column.
        cmdb1 = New OleDb.OleDbCommandBuilder(dta1)

        dta1.Update(dts1, "etablis")
        MsgBox("Données enregistrées!")

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        GroupBox1.Enabled = True
    End Sub
End Class
