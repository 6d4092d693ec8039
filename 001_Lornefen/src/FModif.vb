' Lets the user correct a bordereau of one or two rows in the Achat or Vente table and keeps the
' Devise cash totals in step. Each time the form is activated, it lists today's NumBT values for
' the branch chosen by xcas: 1 for Achat, 2 for Vente. Picking a NumBT loads its rows into the
' display fields and into the shared tabM array, and sets numbon. Button3 reads those old values,
' checks that no Caisse would go negative, copies the current rows into AchatErr or VenteErr, and
' rewrites the row. It then undoes the old amount in Devise and applies the new one, so a
' selection must come before Button3.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Public Class FModif
    ''' <summary>
    ''' nbreB is set to the row count found for the chosen NumBT by both selection handlers.
    ''' </summary>
    Dim xnat As Object = "", nbreB = 0
    ''' <summary>
    ''' Runs each time the form gains focus, not only on first show, so the combo list and the edit
    ''' fields are rebuilt every time the user comes back to this form.
    ''' </summary>
    Private Sub FModif_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Dim i, xd As Object
        If xcas = 1 Then
            GroupBox1.Visible = True
            Button1.Visible = True
            ' DateAndTime.Today is joined into the SQL as text, so rows match only when
            ' Cdate(DateO) equals that text form of today's date; order by Heure lists the numbers
            ' in time order.
            sql = "select * from Achat where Cdate(DateO)='" & DateAndTime.Today & "' order by Heure"
            ' The shared dataset is emptied first so Fill does not append to rows left by an
            ' earlier query.
            dts.Clear()
            cmd = New OleDbCommand(sql)
            dta = New OleDbDataAdapter(cmd)
            cmd.Connection = cnx
            dta.Fill(dts, "Achat")
            dtt = dts.Tables("Achat")
            nb1 = dtt.Rows.Count
            CBA.Items.Clear()
            ' nb1 is the number of today's rows; with zero rows the loop does not run and the
            ' combo stays empty.
            For i = 0 To nb1 - 1
                xd = dtt.Rows(i).Item("NumBT")
                ' AndAlso stops before the string comparison when the value is DBNull; each
                ' non-empty row adds one entry, so a NumBT stored on two rows is listed twice.
                If Not IsDBNull(xd) AndAlso xd <> "" Then
                    CBA.Items.Add(xd)
                End If
            Next
        End If
        ' Same as the Achat branch but for the Vente table, filling CBV; if xcas is neither 1 nor
        ' 2 no list is loaded and only the clearing below runs.
        If xcas = 2 Then
            GroupBox2.Visible = True
            Button2.Visible = True
            sql = "select * from Vente where Cdate(DateO)='" & DateAndTime.Today & "' order by Heure"
            dts.Clear()
            cmd = New OleDbCommand(sql)
            dta = New OleDbDataAdapter(cmd)
            cmd.Connection = cnx
            dta.Fill(dts, "Vente")
            dtt = dts.Tables("Vente")
            nb1 = dtt.Rows.Count
            CBV.Items.Clear()
            For i = 0 To nb1 - 1
                xd = dtt.Rows(i).Item("NumBT")
                If Not IsDBNull(xd) AndAlso xd <> "" Then
                    CBV.Items.Add(xd)
                End If
            Next
        End If
        ' Clears the second dataset and all four rows of edit fields so values from an earlier
        ' selection do not stay on screen after the form is reactivated.
        dts1.Clear()
        TC1.Text = "" : TM1.Text = "" : TCR1.Text = "" : TCVD1.Text = ""
        TC2.Text = "" : TM2.Text = "" : TCR2.Text = "" : TCVD2.Text = ""
        TC3.Text = "" : TM3.Text = "" : TCR3.Text = "" : TCVD3.Text = ""
        TC4.Text = "" : TM4.Text = "" : TCR4.Text = "" : TCVD4.Text = ""
    End Sub

    Private Sub FModif_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Enabled once LBA has text, that is after a NumBT was picked in CBA.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        FModifA.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Loads the Achat bordereau for the picked NumBT in two steps. It first reads the NumBT rows
    ''' to get Numborderau from the first row, then loads every Achat row with that NumBorderau. Row
    ''' values go into the display fields and into tabM, which Button3 later uses as the old values
    ''' to undo.
    ''' </summary>
    Private Sub CBA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBA.SelectedIndexChanged
        Dim xd, d4
        LBA.Text = "Num Bordereau: " & CBA.Text : xnbon = CBA.Text
        GroupBox4.Enabled = True
        sql = "select * from Achat where NumBT=?"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        ' OleDb binds parameters by position, so the "?" name is only a placeholder and the order
        ' of AddWithValue calls must match the order of the ? marks.
        cmd1.Parameters.AddWithValue("?", xnbon)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        nb1 = dtt1.Rows.Count
        ' Rows(0) throws if nothing matches; the combo is built from today's Achat rows with a
        ' non-empty NumBT, so the value had at least one row when the list was filled.
        numbon = dtt1.Rows(0).Item("Numborderau")
        sql = "select * from Achat where NumBorderau=?"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        cmd1.Parameters.AddWithValue("?", numbon)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        ' nb1 still holds the count from the NumBT query, because it is not read again after the
        ' NumBorderau fill; this count drives the visibility choice and the loop below.
        nbreB = nb1
        Label17.Text = nb1
        '***************************************
        TC1.Text = dtt1.Rows(0).Item("CodeD")
        TM1.Text = dtt1.Rows(0).Item("MontantAcheté")
        TCR1.Text = dtt1.Rows(0).Item("CoursAppliqué")
        TCVD1.Text = dtt1.Rows(0).Item("ContreValDH")
        ' Only counts of 1 and 2 change the second-row controls; for any other count they keep
        ' whatever visibility they had before.
        If nb1 = 1 Then
            GroupBox5.Visible = False
            GroupBox6.Visible = False
            Button4.Visible = False
        End If
        If nb1 = 2 Then
            GroupBox5.Visible = True
            GroupBox6.Visible = True
            Button4.Visible = True
        End If
        ' Column k of tabM holds row k: index 0 Ordre, 1 CodeD, 2 MontantAcheté, 3 CoursAppliqué,
        ' 4 ContreValDH. Only d4 = 0 and 1 are handled, so a third row is not shown or stored.
        For d4 = 0 To nb1 - 1
            If d4 = 0 Then
                numbon = dtt1.Rows(0).Item("NumBorderau")
                tabM(0, 0) = dtt1.Rows(0).Item("Ordre")
                xordre = dtt1.Rows(0).Item("Ordre")
                xcodeD = dtt1.Rows(0).Item("CodeD")
                tabM(1, 0) = dtt1.Rows(0).Item("CodeD")
                tabM(2, 0) = dtt1.Rows(0).Item("MontantAcheté")
                tabM(3, 0) = dtt1.Rows(0).Item("CoursAppliqué")
                tabM(4, 0) = dtt1.Rows(0).Item("ContreValDH")
                TC1.Text = dtt1.Rows(d4).Item("CodeD")
                TM1.Text = dtt1.Rows(d4).Item("MontantAcheté")
                TCR1.Text = dtt1.Rows(d4).Item("CoursAppliqué")
                TCVD1.Text = dtt1.Rows(d4).Item("ContreValDH")
                ' Shows the second-row groups and Button4 only when the bordereau has two rows,
                ' repeating the choice made above.
                GroupBox5.Visible = (nb1 = 2)
                GroupBox6.Visible = (nb1 = 2)
                Button4.Visible = (nb1 = 2)
            End If
            If d4 = 1 Then
                tabM(0, 1) = dtt1.Rows(1).Item("Ordre")
                xordre = dtt1.Rows(1).Item("Ordre")
                tabM(1, 1) = dtt1.Rows(1).Item("CodeD")
                xcodeD = dtt1.Rows(0).Item("CodeD")
                tabM(2, 1) = dtt1.Rows(1).Item("MontantAcheté")
                tabM(3, 1) = dtt1.Rows(1).Item("CoursAppliqué")
                tabM(4, 1) = dtt1.Rows(1).Item("ContreValDH")
                TC2.Text = dtt1.Rows(d4).Item("CodeD")
                TM2.Text = dtt1.Rows(d4).Item("MontantAcheté")
                TCR2.Text = dtt1.Rows(d4).Item("CoursAppliqué")
                TCVD2.Text = dtt1.Rows(d4).Item("ContreValDH")
            End If
        Next
        passG = True
    End Sub

    ''' <summary>
    ''' The Vente version of the selection: rows are loaded directly by NumBT into dts/dtt, not
    ''' re-queried by NumBorderau. tabM gets MontantVendu in place of MontantAcheté, and xdevise is
    ''' also set.
    ''' </summary>
    Private Sub CBV_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBV.SelectedIndexChanged
        Dim i As Integer
        LBV.Text = "Num Bordereau: " & CBV.Text : xnbon = CBV.Text
        GroupBox4.Enabled = True
        ' Val reads only leading digits, and LBV.Text starts with letters, so this gives 0; numbon
        ' is assigned again from the first row below.
        numbon = Val(LBV.Text)
        sql = "select * from Vente where NumBT=?"
        dts.Clear()
        cmd = New OleDbCommand(sql)
        cmd.Parameters.AddWithValue("?", xnbon)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Vente")
        dtt = dts.Tables("Vente")
        nb1 = dtt.Rows.Count
        ' Rows(0) throws if the NumBT no longer has a row; the combo was built from today's Vente
        ' rows with that value.
        numbon = dtt.Rows(0).Item("Numborderau")
        nbreB = nb1
        ' Any count other than 1, including zero or more than two, shows the second-row controls.
        If nb1 = 1 Then
            GroupBox5.Visible = False
            GroupBox6.Visible = False
            Button4.Visible = False
        Else
            GroupBox5.Visible = True
            GroupBox6.Visible = True
            Button4.Visible = True
        End If
        '******************************************************
        Label17.Text = nb1
        '************************************************
        For i = 0 To dtt.Rows.Count - 1
            xdevise = dtt.Rows(0).Item("NatureDevise")
            numbon = dtt.Rows(0).Item("NumBorderau")
            tabM(0, 0) = dtt.Rows(0).Item("Ordre")
            xordre = dtt.Rows(0).Item("Ordre")
            xcodeD = dtt.Rows(0).Item("CodeD")
            tabM(1, 0) = dtt.Rows(0).Item("CodeD")
            tabM(2, 0) = dtt.Rows(0).Item("MontantVendu")
            tabM(3, 0) = dtt.Rows(0).Item("CoursAppliqué")
            tabM(4, 0) = dtt.Rows(0).Item("ContreValDH")
            TC1.Text = xcodeD : TM1.Text = tabM(2, 0)
            TCR1.Text = tabM(3, 0) : TCVD1.Text = tabM(4, 0)
            If i = 1 Then
                tabM(0, 1) = dtt.Rows(1).Item("Ordre")
                xordre = dtt.Rows(1).Item("Ordre")
                xcodeD = dtt.Rows(0).Item("CodeD")
                tabM(1, 1) = dtt.Rows(1).Item("CodeD")
                tabM(2, 1) = dtt.Rows(1).Item("MontantVendu")
                tabM(3, 1) = dtt.Rows(1).Item("CoursAppliqué")
                tabM(4, 1) = dtt.Rows(1).Item("ContreValDH")
                TC2.Text = tabM(1, 1) : TM2.Text = tabM(2, 1)
                TCR2.Text = tabM(3, 1) : TCVD2.Text = tabM(4, 1)
            End If
        Next
    End Sub

    Private Sub LBA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBA.Click
    End Sub

    ''' <summary>
    ''' Picking an Achat number sets LBA, which enables Button1; nothing here disables it again.
    ''' </summary>
    Private Sub LBA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBA.TextChanged
        If LBA.Text <> "" Then Button1.Enabled = True
    End Sub

    Private Sub LBA_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBA.VisibleChanged
    End Sub

    Private Sub LBV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBV.Click
    End Sub

    Private Sub LBV_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBV.TextChanged
        If LBV.Text <> "" Then Button2.Enabled = True
    End Sub

    ''' <summary>
    ''' Enabled through LBV_TextChanged once a Vente number was picked.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        FModifV.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Saves the edits from the third and fourth rows of fields (TC3/TM3/TCR3/TCVD3 for row 0, TC4…
    ''' for row 1). The steps run in a fixed order: read the new code's Devise data, refuse the
    ''' change if a Caisse would go negative, archive every current row of the bordereau, rewrite
    ''' the row, take the old amount out of Devise, then add the new amount. Any Exit Sub in the
    ''' checks leaves the database untouched.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim xc1, xc2 As String, xn1, xn2, xa, xa2
        Dim i As Object, j As Integer
        'ordre
        Dim o1, o2 As Byte
        Dim d1, d2 As String
        '*******************************************
        xc1 = TC3.Text : xc2 = TC4.Text
        d1 = "" : d2 = "" : o1 = 0 : o2 = 0
        If xcas = 1 Then
            ' Nothing is saved unless a new code and a counter-value are filled in for the first
            ' row.
            If TC3.Text <> "" And TCVD3.Text <> "" Then
                sql = "select * from Achat where NumBorderau=? and CodeD=?"
                dts.Clear()
                cmd = New OleDbCommand(sql)
                cmd.Parameters.AddWithValue("?", numbon)
                cmd.Parameters.AddWithValue("?", xc1)
                dta = New OleDbDataAdapter(cmd)
                cmd.Connection = cnx
                dta.Fill(dts, "Achat")
                dtt = dts.Tables("Achat") : nb = dtt1.Rows.Count
                ' Reads the Devise row of the new code to get its name, its current Caisse and its
                ' Ordre; Rows(0) throws if the code has no Devise row.
                sql = "select * from Devise where Code=?"
                dts1.Clear()
                cmd1 = New OleDbCommand(sql)
                cmd1.Parameters.AddWithValue("?", xc1)
                dta1 = New OleDbDataAdapter(cmd1)
                cmd1.Connection = cnx
                dta1.Fill(dts1, "Devise")
                dtt1 = dts1.Tables("Devise") : nb1 = dtt1.Rows.Count
                d1 = dtt1.Rows(0).Item("Devise")
                xa = dtt1.Rows(0).Item("Caisse")
                o1 = dtt1.Rows(0).Item("Ordre")
                'devise entrée *************************
                If xc1 = tabM(1, 0) Then
                    If Val(TM3.Text) + xa - tabM(2, 0) < 0 Then
                        MsgBox("Impossible de modifier Caisse négative !!!") : Exit Sub
                    End If
                Else
                    sql = "select * from Devise where Code=?"
                    dts1.Clear()
                    cmd1 = New OleDbCommand(sql)
                    cmd1.Parameters.AddWithValue("?", tabM(1, 0))
                    dta1 = New OleDbDataAdapter(cmd1)
                    cmd1.Connection = cnx
                    dta1.Fill(dts1, "Devise")
                    xa2 = dts1.Tables("Devise").Rows(0).Item("Caisse")
                    If xa2 - tabM(2, 0) < 0 Then
                        MsgBox("Impossible de modifier Caisse négative !!!") : Exit Sub
                    End If
                End If
                ' The second row is checked only when its code and counter-value fields are
                ' filled, using the same rule with tabM column 1 and TM4.
                If TC4.Text <> "" And TCVD4.Text <> "" Then
                    sql = "select * from achat where NumBorderau=? and CodeD=?"
                    dts.Clear()
                    cmd = New OleDbCommand(sql)
                    cmd.Parameters.AddWithValue("?", numbon)
                    cmd.Parameters.AddWithValue("?", xc2)
                    dta = New OleDbDataAdapter(cmd)
                    cmd.Connection = cnx
                    dta.Fill(dts, "Achat")
                    dtt = dts.Tables("Achat") : nb1 = dtt1.Rows.Count
                    sql = "select * from Devise where Code=?"
                    dts1.Clear()
                    cmd1 = New OleDbCommand(sql)
                    cmd1.Parameters.AddWithValue("?", xc2)
                    dta1 = New OleDbDataAdapter(cmd1)
                    cmd1.Connection = cnx
                    dta1.Fill(dts1, "Devise")
                    dtt1 = dts1.Tables("Devise") : nb1 = dtt1.Rows.Count
                    xa = dtt1.Rows(0).Item("Caisse") : o2 = dtt1.Rows(0).Item("Ordre")
                    d2 = dtt1.Rows(0).Item("Devise")
                    'Devise sortie ***************************************
                    If xc2 = tabM(1, 1) Then
                        If Val(TM4.Text) + xa - tabM(2, 1) < 0 Then
                            MsgBox("Impossible de modifier Caisse négative !!!") : Exit Sub
                        End If
                    Else
                        sql = "select * from Devise where Code=?"
                        dts1.Clear()
                        cmd1 = New OleDbCommand(sql)
                        cmd1.Parameters.AddWithValue("?", tabM(1, 1))
                        dta1 = New OleDbDataAdapter(cmd1)
                        cmd1.Connection = cnx
                        dta1.Fill(dts1, "Devise")
                        xa2 = dts1.Tables("Devise").Rows(0).Item("Caisse")
                        If xa2 - tabM(2, 1) < 0 Then
                            MsgBox("Impossible de modifier Caisse négative !!!") : Exit Sub
                        End If
                    End If
                End If
                '*************************************
                sql = "select * from achat where NumBorderau=?"
                dts.Clear()
                cmd = New OleDbCommand(sql)
                cmd.Parameters.AddWithValue("?", numbon)
                dta = New OleDbDataAdapter(cmd)
                cmd.Connection = cnx
                dta.Fill(dts, "achat")
                dtt = dts.Tables("achat") : nb = dtt.Rows.Count
                ' The whole AchatErr table is loaded so that new rows can be added to it and the
                ' command builder can derive an INSERT from this select.
                sql = "select * from AchatErr "
                dts1.Clear()
                cmd1 = New OleDbCommand(sql)
                dta1 = New OleDbDataAdapter(cmd1)
                cmd1.Connection = cnx
                dta1.Fill(dts1, "AchatErr")
                dtt1 = dts1.Tables("AchatErr")
                ' Copies each current row into AchatErr before it is changed. Columns 1 to 38 are
                ' copied by position and column 0 is not, so both tables need at least 39 columns
                ' in the same order.
                For i = 0 To nb - 1
                    dtr = dts1.Tables("AchatErr").NewRow()
                    For j = 1 To 38
                        dtr(j) = dtt.Rows(i).Item(j)
                    Next
                    dts1.Tables("AchatErr").Rows.Add(dtr)
                    ' Update sends only rows still marked Added, so calling it on each pass
                    ' inserts just the row added in that pass.
                    cmdb1 = New OleDbCommandBuilder(dta1)
                    dta1.Update(dts1, "AchatErr")
                Next
                ' With a single row, row 0 is rewritten from the first edit row; with two rows
                ' only the nb = 2 block runs, so row 0 keeps its stored values.
                If nb = 1 Then
                    dtt.Rows(0).Item("CodeD") = xc1
                    dtt.Rows(0).Item("NatureDevise") = d1
                    dtt.Rows(0).Item("Ordre") = o1
                    dtt.Rows(0).Item("MontantAcheté") = Val(TM3.Text)
                    dtt.Rows(0).Item("CoursAppliqué") = Val(TCR3.Text)
                    dtt.Rows(0).Item("ContreValDH") = Val(TCVD3.Text)
                    ' The command builder generates the UPDATE from the adapter's select, which
                    ' needs a primary key in the returned columns.
                    cmdb = New OleDbCommandBuilder(dta)
                    dta.Update(dts, "Achat")
                    'annulation ****************
                    sql = "select * from Devise where Code=?"
                    dts1.Clear()
                    cmd1 = New OleDbCommand(sql)
                    cmd1.Parameters.AddWithValue("?", tabM(1, 0))
                    dta1 = New OleDbDataAdapter(cmd1)
                    cmd1.Connection = cnx
                    dta1.Fill(dts1, "Devise")
                    dtt1 = dts1.Tables("Devise") : xcaisse = dtt1.Rows(0).Item("Caisse")
                    dtt1.Rows(0).Item("Caisse") = xcaisse - tabM(2, 0)
                    dtt1.Rows(0).Item("AchatJ") = dtt1.Rows(0).Item("AchatJ") - tabM(2, 0)
                    cmdb1 = New OleDbCommandBuilder(dta1)
                    dta1.Update(dts1, "Devise")
                    'Nouveau enreg. *************
                    sql = "select * from Devise where Code=?"
                    dts1.Clear()
                    cmd1 = New OleDbCommand(sql)
                    cmd1.Parameters.AddWithValue("?", xc1)
                    dta1 = New OleDbDataAdapter(cmd1)
                    cmd1.Connection = cnx
                    dta1.Fill(dts1, "Devise")
                    dtt1 = dts1.Tables("Devise") : xcaisse = dtt1.Rows(0).Item("Caisse")
                    dtt1.Rows(0).Item("Caisse") = xcaisse + Val(TM3.Text)
                    dtt1.Rows(0).Item("AchatJ") = dtt1.Rows(0).Item("AchatJ") + Val(TM3.Text)
                    cmdb1 = New OleDbCommandBuilder(dta1)
                    dta1.Update(dts1, "Devise")
                End If
                ' Same rewrite, undo and apply for the second row, with TM4, TCR4, TCVD4 and tabM
                ' column 1.
                If nb = 2 Then
                    dtt.Rows(1).Item("CodeD") = xc2
                    dtt.Rows(1).Item("NatureDevise") = d2
                    dtt.Rows(1).Item("Ordre") = o2
                    dtt.Rows(1).Item("MontantAcheté") = Val(TM4.Text)
                    dtt.Rows(1).Item("CoursAppliqué") = Val(TCR4.Text)
                    dtt.Rows(1).Item("ContreValDH") = Val(TCVD4.Text)
                    cmdb = New OleDbCommandBuilder(dta)
                    dta.Update(dts, "Achat")
                    '  annulation
                    sql = "select * from Devise where Code=?"
                    dts1.Clear()
                    cmd1 = New OleDbCommand(sql)
                    cmd1.Parameters.AddWithValue("?", tabM(1, 1))
                    dta1 = New OleDbDataAdapter(cmd1)
                    cmd1.Connection = cnx
                    dta1.Fill(dts1, "Devise")
                    dtt1 = dts1.Tables("Devise") : xcaisse = dtt1.Rows(0).Item("Caisse")
                    dtt1.Rows(0).Item("Caisse") = xcaisse - tabM(2, 1)
                    dtt1.Rows(0).Item("AchatJ") = dtt1.Rows(0).Item("AchatJ") - tabM(2, 1)
                    cmdb1 = New OleDbCommandBuilder(dta1)
                    dta1.Update(dts1, "Devise")
                    ' Nouveau enreg 
                    sql = "select * from Devise where Code=?"
                    dts1.Clear()
                    cmd1 = New OleDbCommand(sql)
                    cmd1.Parameters.AddWithValue("?", xc2)
                    dta1 = New OleDbDataAdapter(cmd1)
                    cmd1.Connection = cnx
                    dta1.Fill(dts1, "Devise")
                    dtt1 = dts1.Tables("Devise") : xcaisse = dtt1.Rows(0).Item("Caisse")
                    dtt1.Rows(0).Item("Caisse") = xcaisse + Val(TM4.Text)
                    dtt1.Rows(0).Item("AchatJ") = dtt1.Rows(0).Item("AchatJ") + Val(TM4.Text)
                    cmdb1 = New OleDbCommandBuilder(dta1)
                    dta1.Update(dts1, "Devise")
                End If
                ' After saving, the form hides and FMenu is shown.
                MsgBox(" C'est Modifié")
                Me.Hide() : FMenu.Show()
            End If
        End If
        ' Vente branch: the cash flows the other way, so a sale takes the amount out of Caisse and
        ' undoing it puts it back.
        If xcas = 2 Then
            If TC3.Text <> "" And TCVD3.Text <> "" Then
                sql = "select * from vente where NumBorderau=? and CodeD=?"
                dts.Clear()
                cmd = New OleDbCommand(sql)
                cmd.Parameters.AddWithValue("?", numbon)
                cmd.Parameters.AddWithValue("?", xc1)
                dta = New OleDbDataAdapter(cmd)
                cmd.Connection = cnx
                dta.Fill(dts, "Vente")
                dtt = dts.Tables("Vente") : nb1 = dtt.Rows.Count
                sql = "select * from Devise where Code=?"
                dts1.Clear()
                cmd1 = New OleDbCommand(sql)
                cmd1.Parameters.AddWithValue("?", xc1)
                dta1 = New OleDbDataAdapter(cmd1)
                cmd1.Connection = cnx
                dta1.Fill(dts1, "Devise")
                dtt1 = dts1.Tables("Devise") : nb1 = dtt1.Rows.Count
                xa = dtt1.Rows(0).Item("Caisse")
                d1 = dtt1.Rows(0).Item("Devise") : o1 = dtt1.Rows(0).Item("Ordre")
                'devise entrée *************************
                If xa + IIf(xc1 = tabM(1, 0), tabM(2, 0), 0) - Val(TM3.Text) < 0 Then
                    MsgBox("Impossible de modifier Caisse négative !!!") : Exit Sub
                End If
                ' The second row's new code gets the same check with TM4 and tabM column 1 when
                ' its fields are filled.
                If TC4.Text <> "" And TCVD4.Text <> "" Then
                    sql = "select * from Devise where Code=?"
                    dts1.Clear()
                    cmd1 = New OleDbCommand(sql)
                    cmd1.Parameters.AddWithValue("?", xc2)
                    dta1 = New OleDbDataAdapter(cmd1)
                    cmd1.Connection = cnx
                    dta1.Fill(dts1, "Devise")
                    dtt1 = dts1.Tables("Devise")
                    xa = dtt1.Rows(0).Item("Caisse") : o2 = dtt1.Rows(0).Item("Ordre")
                    d2 = dtt1.Rows(0).Item("Devise")
                    If xa + IIf(xc2 = tabM(1, 1), tabM(2, 1), 0) - Val(TM4.Text) < 0 Then
                        MsgBox("Impossible de modifier Caisse négative !!!") : Exit Sub
                    End If
                End If
                ' Reloads the bordereau's Vente rows; nb1 is now their count and picks the row to
                ' rewrite.
                sql = "select * from vente where NumBorderau=?"
                dts.Clear()
                cmd = New OleDbCommand(sql)
                cmd.Parameters.AddWithValue("?", numbon)
                dta = New OleDbDataAdapter(cmd)
                cmd.Connection = cnx
                dta.Fill(dts, "Vente")
                dtt = dts.Tables("Vente") : nb1 = dtt.Rows.Count
                sql = "select * from VenteErr "
                dts1.Clear()
                cmd1 = New OleDbCommand(sql)
                dta1 = New OleDbDataAdapter(cmd1)
                cmd1.Connection = cnx
                dta1.Fill(dts1, "VenteErr")
                dtt1 = dts1.Tables("VenteErr")
                ' Archives each Vente row into VenteErr by position, columns 1 to 38, with the
                ' same layout needs as the Achat copy.
                For i = 0 To nb1 - 1
                    dtr = dts1.Tables("VenteErr").NewRow()
                    For j = 1 To 38
                        dtr(j) = dtt.Rows(i).Item(j)
                    Next
                    dts1.Tables("VenteErr").Rows.Add(dtr)
                    cmdb1 = New OleDbCommandBuilder(dta1)
                    dta1.Update(dts1, "VenteErr")
                Next
                ' With one row, row 0 takes the new code, its Devise name and Ordre, and the
                ' edited amount, rate and counter-value.
                If nb1 = 1 Then
                    dtt.Rows(0).Item("CodeD") = xc1
                    dtt.Rows(0).Item("NatureDevise") = d1
                    dtt.Rows(0).Item("Ordre") = o1
                    dtt.Rows(0).Item("MontantVendu") = Val(TM3.Text)
                    dtt.Rows(0).Item("CoursAppliqué") = Val(TCR3.Text)
                    dtt.Rows(0).Item("ContreValDH") = Val(TCVD3.Text)
                    cmdb = New OleDbCommandBuilder(dta)
                    dta.Update(dts, "Vente")
                    '  annulation
                    sql = "select * from Devise where Code=?"
                    dts1.Clear()
                    cmd1 = New OleDbCommand(sql)
                    cmd1.Parameters.AddWithValue("?", tabM(1, 0))
                    dta1 = New OleDbDataAdapter(cmd1)
                    cmd1.Connection = cnx
                    dta1.Fill(dts1, "Devise")
                    dtt1 = dts1.Tables("Devise") : xcaisse = dtt1.Rows(0).Item("Caisse")
                    dtt1.Rows(0).Item("Caisse") = xcaisse + tabM(2, 0)
                    dtt1.Rows(0).Item("VenteJ") = dtt1.Rows(0).Item("VenteJ") - tabM(2, 0)
                    cmdb1 = New OleDbCommandBuilder(dta1)
                    dta1.Update(dts1, "Devise")
                    'Nouveau enreg. dans la devise 
                    sql = "select * from Devise where Code=?"
                    dts1.Clear()
                    cmd1 = New OleDbCommand(sql)
                    cmd1.Parameters.AddWithValue("?", xc1)
                    dta1 = New OleDbDataAdapter(cmd1)
                    cmd1.Connection = cnx
                    dta1.Fill(dts1, "Devise")
                    dtt1 = dts1.Tables("Devise") : xcaisse = dtt1.Rows(0).Item("Caisse")
                    dtt1.Rows(0).Item("Caisse") = xcaisse - Val(TM3.Text)
                    dtt1.Rows(0).Item("VenteJ") = dtt1.Rows(0).Item("VenteJ") + Val(TM3.Text)
                    cmdb1 = New OleDbCommandBuilder(dta1)
                    dta1.Update(dts1, "Devise")
                End If
                ' With two rows only row 1 is rewritten, undone and applied using the fourth edit
                ' row and tabM column 1.
                If nb1 = 2 Then
                    dtt.Rows(1).Item("CodeD") = xc2
                    dtt.Rows(1).Item("NatureDevise") = d2
                    dtt.Rows(1).Item("Ordre") = o2
                    dtt.Rows(1).Item("MontantVendu") = Val(TM4.Text)
                    dtt.Rows(1).Item("CoursAppliqué") = Val(TCR4.Text)
                    dtt.Rows(1).Item("ContreValDH") = Val(TCVD4.Text)
                    cmdb = New OleDbCommandBuilder(dta)
                    dta.Update(dts, "Vente")
                    'annulation 
                    sql = "select * from Devise where Code=?"
                    dts1.Clear()
                    cmd1 = New OleDbCommand(sql)
                    cmd1.Parameters.AddWithValue("?", tabM(1, 1))
                    dta1 = New OleDbDataAdapter(cmd1)
                    cmd1.Connection = cnx
                    dta1.Fill(dts1, "Devise")
                    dtt1 = dts1.Tables("Devise") : xcaisse = dtt1.Rows(0).Item("Caisse")
                    dtt1.Rows(0).Item("Caisse") = xcaisse + tabM(2, 1)
                    dtt1.Rows(0).Item("VenteJ") = dtt1.Rows(0).Item("VenteJ") - tabM(2, 1)
                    cmdb1 = New OleDbCommandBuilder(dta1)
                    dta1.Update(dts1, "Devise")
                    'Nouveau enreg. dans la devise 
                    sql = "select * from Devise where Code=?"
                    dts1.Clear()
                    cmd1 = New OleDbCommand(sql)
                    cmd1.Parameters.AddWithValue("?", xc2)
                    dta1 = New OleDbDataAdapter(cmd1)
                    cmd1.Connection = cnx
                    dta1.Fill(dts1, "Devise")
                    dtt1 = dts1.Tables("Devise") : xcaisse = dtt1.Rows(0).Item("Caisse")
                    dtt1.Rows(0).Item("Caisse") = xcaisse - Val(TM4.Text)
                    dtt1.Rows(0).Item("VenteJ") = dtt1.Rows(0).Item("VenteJ") + Val(TM4.Text)
                    cmdb1 = New OleDbCommandBuilder(dta1)
                    dta1.Update(dts1, "Devise")
                End If
                MsgBox(" C'est Modifié")
                Me.Hide() : FMenu.Show()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps the counter-value equal to amount × rate. Example: 200 and 10.5 give 2100. Val accepts
    ''' only a period as the decimal mark, so "10,5" reads as 10.
    ''' </summary>
    Private Sub TM3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TM3.TextChanged
        TCVD3.Text = Val(TM3.Text) * Val(TCR3.Text)
    End Sub

    Private Sub TCR3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TCR3.TextChanged
        TCVD3.Text = Val(TM3.Text) * Val(TCR3.Text)
    End Sub

    ''' <summary>
    ''' The chosen code goes into TC3, which Button3 reads as the new code for the first row.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        TC3.Text = ComboBox1.SelectedItem
    End Sub

    ''' <summary>
    ''' The chosen code goes into TC4, which Button3 reads as the new code for the second row.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        TC4.Text = ComboBox2.SelectedItem
    End Sub

    ''' <summary>
    ''' Same amount × rate rule for the second edit row.
    ''' </summary>
    Private Sub TM4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TM4.TextChanged
        TCVD4.Text = Val(TM4.Text) * Val(TCR4.Text)
    End Sub

    Private Sub TCR4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TCR4.TextChanged
        TCVD4.Text = Val(TM4.Text) * Val(TCR4.Text)
    End Sub

    ''' <summary>
    ''' Asks for a code and, if one is given, stores it in xcodeD. When the first stored code
    ''' tabM(1, 0) equals CodeDevise, it deletes the row of the current bordereau that has that
    ''' code.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        rep = InputBox("Donner le code de la devise: EUR/USD....", "Devise à supprimée ")
        If rep <> "" Then
            xcodeD = rep
            'cas d un modification de la 1 ere devise
            If tabM(1, 0) = CodeDevise Then
                ' A table name cannot be passed as an OleDb parameter, so it is joined into the
                ' SQL text; IIf picks Vente for any xcas other than 1.
                Dim xt As String = IIf(xcas = 1, "Achat", "Vente")
                sql = "select * from " & xt & " where NumBorderau=? and CodeD=?"
                dts.Clear()
                cmd = New OleDbCommand(sql)
                cmd.Parameters.AddWithValue("?", numbon)
                cmd.Parameters.AddWithValue("?", xcodeD)
                dta = New OleDbDataAdapter(cmd)
                cmd.Connection = cnx
                dta.Fill(dts, xt)
                dtt = dts.Tables(xt)
                ' Rows(0) throws if no row of the bordereau has the given code; Delete only marks
                ' the row, and the Update below sends the DELETE built by the command builder.
                dtt.Rows(0).Delete()
                cmdb = New OleDbCommandBuilder(dta)
                dta.Update(dts, xt)
            End If
            If tabM(1, 1) = CodeDevise Then

            End If
        End If
    End Sub
End Class
