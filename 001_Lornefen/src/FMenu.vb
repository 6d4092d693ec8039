Imports System.Data.OleDb

Partial Public Class FMenu
    Inherits System.Windows.Forms.Form

    Friend WithEvents BKAMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AttijariToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListeNoireToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents CoursAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

    Public Sub srn()
        Dim j, k As Integer
        j = Screen.PrimaryScreen.Bounds.Height.ToString
        k = Screen.PrimaryScreen.Bounds.Width.ToString
    End Sub

    'tmp achat
    Public Sub tmpA()
        ' Empties the tmpachat table by loading it into the shared DataSet, marking every row
        ' deleted and sending those deletions back through the adapter. Clearing dts first leaves
        ' only this table's rows in the set.
        sql = "select * from tmpachat"
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "tmpachat")
        dtt = dts.Tables("tmpachat")
        nb = dtt.Rows.Count
        On Error GoTo 0
        If nb > 0 Then
            For i = 0 To nb - 1
                ' Delete only marks each loaded row as deleted and does not remove it, so
                ' Rows.Count stays at nb and index i stays valid for the whole loop.
                dts.Tables("tmpachat").Rows(i).Delete()
            Next i
            ' The command builder gives the adapter DELETE commands derived from the select, which
            ' Update needs; this requires the table to have a primary key.
            cmdb = New OleDbCommandBuilder(dta)
            dta.Update(dts, "tmpachat")
        End If
    End Sub


    Public Sub TmpV()
        On Error GoTo 0
        ' Same steps as tmpA, applied to tmpvente, with the row count kept in nb1.
        sql = "select * from tmpvente "
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "tmpvente")
        dtt = dts.Tables("tmpvente")
        nb1 = dtt.Rows.Count
        If nb1 > 0 Then
            For i = 0 To nb1 - 1
                dtt.Rows(i).Delete()
            Next i
            cmdb = New OleDbCommandBuilder(dta)
            dta.Update(dts, "tmpvente")
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Scrolls Label3 10 pixels right on each tick and sends it back to x 586 after 30 ticks or
        ' once x reaches 676. For example, starting from 586, nine ticks reach 676 and it resets,
        ' so the x limit usually triggers first.
        Numcircul = Numcircul + 1
        crd1 = crd1 + 10
        If Numcircul = 30 Or crd1 >= 676 Then
            Label3.Location = New Point(586, 64)
            Numcircul = 1
            crd1 = 586
        End If
        Label3.Location = New Point(crd1, 64)
        ' Over 500 000 in CaisseGen, the banner switches to a warning to deposit at the bank.
        If CaisseGen > 500000 Then
            Label3.Text = "Veuillez verser à la banque Caisse dépasse 500 000 DH"
        Else
            Label3.Text = "Gestion Change version Fevrier 2025  صرف العملات"
        End If
    End Sub

    Private Sub FMenu_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Runs on every activation, not only the first. It stops FDevise's timer, hides the other
        ' forms and reruns Etab, Defaut and caisse2500005.
        FDevise.Timer1.Enabled = False
        FInitier.WindowState = vbMinimized
        FInitier.Hide()
        FPtpt.Hide()
        FEnvoi.Hide()
        Call Etab()
        Call Defaut()
        Call Me.Show()
        FInitier.WindowState = vbMinimized
        Call caisse2500005()
        Call Me.Show()
        FInitier.Hide()
        FPtpt.Hide()
    End Sub

    Public Sub ouvrexcel()
        ' Starts Excel through late-bound COM and adds a workbook. Naming Worksheets(2) assumes
        ' the new workbook has at least two sheets.
        xls = CreateObject("Excel.Application")
        xls.Caption = "Mon fichier Excel"
        xls.Workbooks.Add()
        xls.Worksheets(1).Name = "Feuil1"
        xls.Worksheets(2).Name = "Feuil2"
    End Sub

End Class
