' Sets up a bank-entry form backed by OleDb queries on the shared connection cnx. On load it fills
' the bound datasets, fills the currency and bank combo boxes, and sets passG to True. Each
' activation while passG is True empties tmpbanque, numbers the next bank from the Nbre table and
' resets the entry fields to defaults. initC then loads the selected currency's rates and cash
' into shared variables. Changing NatureDeviseTextBox, directly or through CDevise, reruns initC.
Imports System.Data.OleDb

Partial Public Class FBank
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scans the devise rows in Ordre order and takes the first row whose Devise equals
    ''' NatureDeviseTextBox. Its buying and selling rates, code, order and Caisse go into the shared
    ''' x variables, and Caisse is shown in TReste. On Error Resume Next lets any failing statement
    ''' fall through to the next one.
    ''' </summary>
    Public Sub initC()
        Dim i
        On Error Resume Next
        sql = "select * from devise order by ordre"
        ' Clearing first keeps Fill from adding rows to those left by an earlier query in the same
        ' dataset.
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "devise")
        dtt1 = dts1.Tables("devise")
        nb1 = dtt1.Rows.Count
        xdevise = Me.NatureDeviseTextBox.Text
        ' Reset so that a currency with no matching row leaves Nothing rather than the previous
        ' currency's values.
        xcours = Nothing
        xcoursA = Nothing
        xcoursMoy = Nothing
        xcodeD = Nothing
        xordre = Nothing
        xcaisse = Nothing
        For i = 0 To nb1 - 1
            If dtt1.Rows(i).Item("Devise") = xdevise Then
                xcours = dtt1.Rows(i).Item("VenteClientèle")
                xcoursA = dtt1.Rows(i).Item("AchatClientèle")
                xcoursMoy = dtt1.Rows(i).Item("AchatInter")
                xcodeD = dtt1.Rows(i).Item("Code")
                xordre = dtt1.Rows(i).Item("Ordre")
                xcaisse = dtt1.Rows(i).Item("Caisse")
                Exit For
            End If
        Next
        Me.TReste.Text = xcaisse
    End Sub

    ''' <summary>
    ''' Activated fires each time the form gets focus, so the reset below repeats on every return to
    ''' the form for as long as passG stays True.
    ''' </summary>
    Private Sub FBank_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        Dim i
        If passG = True Then
            Me.DeviseTableAdapter.Fill(Me.ChangeGDataSet.devise)
            FMenu.tmpA()
            sql = "select * from tmpbanque order by ordre"
            cmd = New OleDbCommand(sql)
            dta = New OleDbDataAdapter(cmd)
            cmd.Connection = cnx
            dta.Fill(dts, "tmpbanque")
            dtt = dts.Tables("tmpbanque")
            nb3 = dtt.Rows.Count
            ' Delete only marks the rows; the Update below, with commands built by the
            ' OleDbCommandBuilder, removes them from the tmpbanque table in the database.
            For i = 0 To nb3 - 1
                dtt.Rows(i).Delete()
            Next
            cmdb = New OleDbCommandBuilder(dta)
            dta.Update(dts, "tmpBanque")
            nb1 = dtt.Rows.Count
            'decompte du Nbre banques déjà existantes
            sql = "select * from Nbre"
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dts1.Clear()
            dta1.Fill(dts1, "Nbre")
            dtt1 = dts1.Tables("Nbre")
            ' Only the first row of Nbre is read.
            NumBnk = dtt1.Rows(0).Item("NbreBnk") 'contient le nbre des banques déjà existantes
            ' The new bank's number is the stored count plus one; for example, NbreBnk 4 gives
            ' bank 5 in TextBox1.
            NumBnk = NumBnk + 1 'numero de la banque
            NumBT = NumBnk
            Button1.Enabled = False
            Me.TextBox1.Text = NumBT
            Timer1.Enabled = True
            Me.TDate.Text = Today
            Me.RB1.Checked = True 'choix date back = Back date

            Me.DeviseBindingSource.Sort = "Ordre"
            Me.BanqueBindingSource.Sort = "Heure"
            Me.BanqueBindingSource.MoveLast()

            Button1.Enabled = False 'empecher d'entrer une nouvelle banque
            Button2.Enabled = False
            ' Blanking before assigning "1 Euro" makes TextChanged fire, and so initC run, even
            ' when the box already held "1 Euro".
            Me.NatureDeviseTextBox.Text = ""
            Me.NatureDeviseTextBox.Text = "1 Euro"
            Me.MontantVenduTextBox.Text = ""
            Me.CoursAppliquéTextBox.Text = ""
            Me.TBanque.Text = ""
            Me.TReste.Text = ""
            Me.CDevise.Text = "1 Euro"
            Me.CBnk.Text = ""
            Me.TBanque.Text = ""
            ' defBank overrides the blank bank selection just set above.
            Me.CBnk.Text = defBank
            Me.TBanque.Text = defBank
            Button2.Visible = False
            xnbre = 0
            totD = 0
            xnbre = 0
            nb3 = 0
            xrachat = "N" 'pour signifier que ce n'est pas un rachat
            xmineur = "N"
            initC()
        End If
    End Sub

    Public Sub BnkB22()
    End Sub

    Private Sub FBank_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim i
        Me.BanqueTableAdapter.Fill(Me.ChangeGDataSet.Banque)
        Me.DeviseTableAdapter.Fill(Me.ChangeGDataSet.devise)
        Me.DeviseTableAdapter.Fill(Me.ChangeGDataSet.devise)
        Me.BanqueBindingSource.Sort = "Heure"
        Me.BanqueBindingSource.MoveLast()
        Me.BanqueDataGridView.Refresh()
        passG = True


        'Remplissage comboBox de Nom Code devises
        sql = "select * from devise order by ordre"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "devise")
        dtt1 = dts1.Tables("devise")
        nb1 = dtt1.Rows.Count
        For i = 0 To nb1 - 1
            ' Rows whose ordre is 20 are left out of the currency list.
            If dtt1.Rows(i).Item("ordre") <> 20 Then
                Me.CDevise.Items.Add(dtt1.Rows(i).Item("Devise"))
            End If
        Next
        'Remplissage comboBox de Nom banques
        sql = "select * from CodeBnk order by Num"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "CodeBnk")
        dtt1 = dts1.Tables("CodeBnk")
        nb1 = dtt1.Rows.Count
        For i = 0 To nb1 - 1
            Me.CBnk.Items.Add(dtt1.Rows(i).Item("Nom"))
        Next
    End Sub

    Private Sub DeviseBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles DeviseBindingNavigatorSaveItem.Click
        ' Validate commits pending edits in controls, EndEdit pushes the current row into the
        ' DataTable, and UpdateAll then writes every changed table of ChangeGDataSet.
        Me.Validate()
        Me.DeviseBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)

    End Sub

    Private Sub OvalShape1_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs)
        ' Hides this form and shows FMenu in its place.
        Me.Hide()
        FMenu.Show()
    End Sub

    Private Sub CDevise_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CDevise.SelectedIndexChanged
        ' Copying the choice into NatureDeviseTextBox triggers its TextChanged handler, which
        ' recalculates through initC.
        Me.NatureDeviseTextBox.Text = Me.CDevise.Text
    End Sub


    Private Sub NatureDeviseTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles NatureDeviseTextBox.TextChanged
        initC()
    End Sub

    Private Sub MontantVenduTextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MontantVenduTextBox.KeyDown
        ' Keys.Decimal is the numeric keypad's decimal key, so suppressing it stops that key from
        ' typing a character into the amount.
        If e.KeyCode = Keys.Decimal Then
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub MontantVenduTextBox_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles MontantVenduTextBox.MouseDown

    End Sub
End Class
