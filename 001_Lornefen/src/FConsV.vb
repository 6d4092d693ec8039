''' <summary>
''' Lets the user pick a month and builds the tmpvente table from that month's current-year Vente
''' rows, stamping each copy with the establishment details, before showing FCVP. Each activation
''' empties tmpvente, reads the checked month button into xmois1 and refills the dotation list. The
''' RB handlers keep xmois1 in step with the month buttons, and Button3 reads it to choose which
''' rows to copy. Choosing a dotation fills NatDotationTextBox, whose handler sets the matching code
''' in CodeDotTextBox. The save button and Button9 write edits of the bound Vente data back through
''' TableAdapterManager.
''' </summary>
Public Class FConsV
    Public NumB As Integer
    Public NumBT As String
    ''' <summary>
    ''' Holds the last text seen in NatDotationTextBox.
    ''' </summary>
    Dim xdot = ""
    ''' <summary>
    ''' Dotation code; it starts at 301, the code that "Dotation Touristique" maps to, and keeps its
    ''' last value when the text matches no case.
    ''' </summary>
    Dim xcdot = 301

    Private Sub VenteBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VenteBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.VenteBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)

    End Sub


    Private Sub FConsV_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Any failing step is skipped and the handler carries on, so the month and combo list are
        ' still set even if the tmpvente work fails.
        On Error Resume Next
        Call FMenu.TmpV()

        sql = "select * from tmpvente order by Heure"
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "tmpvente")
        dtt = dts.Tables("tmpvente")

        ' Delete only marks rows; the Update below removes them from the database, using the
        ' delete command built by the OleDbCommandBuilder.
        For z = 0 To dtt.Rows.Count - 1
            dts.Tables("tmpvente").Rows(z).Delete()
        Next
        cmdb = New OleDb.OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpvente")

        ' The month is that of the checked month button, or 1 when none is checked.
        xmois1 = 1
        ' Mid(rb.Name, 3) takes the name from its third character, so RB7 gives month 7; every
        ' radio button in GroupBox1 must be named this way.
        For Each rb In GroupBox1.Controls.OfType(Of RadioButton)()
            If rb.Checked Then xmois1 = CInt(Mid(rb.Name, 3))
        Next

        VenteBindingSource.Sort = "Heure"
        VenteBindingSource.MoveLast()

        ' Activated fires each time the form regains focus, so the list is cleared first to avoid
        ' duplicate entries.
        ComboBox1.Items.Clear()
        ComboBox1.Items.Add("Mission et stage")
        ComboBox1.Items.Add("Départ Scolarité")
        ComboBox1.Items.Add("Dotation Touristique")
        ComboBox1.Items.Add("Emigration à l'étranger")
        ComboBox1.Items.Add("Rachat")
        ComboBox1.Items.Add("Dotation Pèrelinage")
    End Sub

    Private Sub FConsV_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.VenteTableAdapter.Fill(Me.ChangeGDataSet.Vente)

    End Sub

   
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        sql = "select * from tmpvente order by Heure"
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        ' Clears every table in dts, so rows left from an earlier run are not sent again by the
        ' Update below.
        dts.Clear()
        dta.Fill(dts, "tmpvente")
        dtt = dts.Tables("tmpvente")
        nb2 = dtt.Rows.Count
        For l = 0 To nb2 - 1
            dtt.Rows(l).Delete()
        Next
        cmdb = New OleDb.OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpvente")

        rownum = 0

        ' The chosen month of this year; rows with Err set are left out.
        sql = "select * from Vente Where Month(dateO)=" & xmois1 & " And Year(dateO)=? and Err=false order by Heure"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        ' OleDb binds parameters by position, so this value fills the single ? for the year; the
        ' name is only a label.
        cmd1.Parameters.AddWithValue("@an", Year(Today))
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Vente")

        dtt1 = dts1.Tables("Vente")
        nb = dtt1.Rows.Count
        For z = 0 To nb - 1

            dtr = dts.Tables("tmpvente").NewRow
            ' Copies the first 39 columns by position, so Vente and tmpvente must share their
            ' column order up to index 38; the later fields are set by name.
            For s = 0 To 38
                dtr(s) = dtt1.Rows(z)(s)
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
            dts.Tables("tmpvente").Rows.Add(dtr)
        Next
        ' A blank row is added after the copies, so a month with 5 sales leaves 6 rows in
        ' tmpvente.
        dtr = dts.Tables("tmpvente").NewRow
        dts.Tables("tmpvente").Rows.Add(dtr)
        cmdb = New OleDb.OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpvente")
        nb = dtt.Rows.Count

        ' FCVP is shown only after tmpvente has been saved.
        FCVP.Show()

    End Sub


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Hiding keeps the form and its checked month for the next visit.
        Me.Hide()
        FMenu.Show()
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when a button is unchecked, so each RB handler sets the month only
    ''' for the button that became checked.
    ''' </summary>
    Private Sub RB1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB1.CheckedChanged
        If RB1.Checked = True Then
            xmois1 = 1
        End If
    End Sub

    Private Sub RB2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB2.CheckedChanged
        If RB2.Checked = True Then
            xmois1 = 2
        End If
    End Sub

    Private Sub RB3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB3.CheckedChanged
        If RB3.Checked = True Then
            xmois1 = 3
        End If
    End Sub

    Private Sub RB4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB4.CheckedChanged
        If RB4.Checked = True Then
            xmois1 = 4
        End If
    End Sub

    Private Sub RB5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB5.CheckedChanged
        If RB5.Checked = True Then
            xmois1 = 5
        End If
    End Sub

    Private Sub RB6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB6.CheckedChanged
        If RB6.Checked = True Then
            xmois1 = 6
        End If
    End Sub


    Private Sub RB7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB7.CheckedChanged
        If RB7.Checked = True Then
            xmois1 = 7
        End If
    End Sub

    Private Sub RB8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB8.CheckedChanged
        If RB8.Checked = True Then
            xmois1 = 8
        End If
    End Sub

    Private Sub RB9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB9.CheckedChanged
        If RB9.Checked = True Then
            xmois1 = 9
        End If
    End Sub

    Private Sub RB10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB10.CheckedChanged
        If RB10.Checked = True Then
            xmois1 = 10
        End If
    End Sub

    Private Sub RB11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB11.CheckedChanged
        If RB11.Checked = True Then
            xmois1 = 11
        End If
    End Sub

    Private Sub RB12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB12.CheckedChanged
        If RB12.Checked = True Then
            xmois1 = 12
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Setting the text raises NatDotationTextBox_TextChanged, which sets the code.
        NatDotationTextBox.Text = ComboBox1.Text
    End Sub

    Private Sub NatDotationTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NatDotationTextBox.TextChanged
        xdot = NatDotationTextBox.Text
        ' Example: "Rachat" sets xcdot to 450 and CodeDotTextBox to "450".
        Select Case xdot
            Case "Mission et stage"
                xcdot = 320
            Case "Départ Scolarité"
                xcdot = 310
            Case "Dotation Touristique"
                xcdot = 301
            Case "Emigration à l'étranger"
                xcdot = 305
            Case "Rachat"
                xcdot = 450
            Case "Dotation Pèrelinage"
                xcdot = 380
            Case ""
                ' Setting the text raises this handler again, which sets xcdot to 301 and the code
                ' box; the outer call then writes 301 once more.
                NatDotationTextBox.Text = "Dotation Touristique"
        End Select
        CodeDotTextBox.Text = xcdot

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Does the same save as the navigator's save button.
        Me.Validate()
        Me.VenteBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)
    End Sub
End Class
