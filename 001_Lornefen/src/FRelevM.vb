' Form whose statA builds the monthly purchase summary for a given month of the current year. It
' reads the non-error Achat rows into dts1 and empties RelMensuelAch in the database. It then adds
' each row's amounts into slots of the tabdcu array according to its ordre value, and saves a
' single new RelMensuelAch row built from those slots and the establishment details. The work goes
' through shared variables (cnx, sql, cmd, dta, dts, dts1 and the x… values) that the method fills
' and reuses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRelevM
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is still disposed even if disposing the
        ' components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'FRelevM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Highlight
        Me.ClientSize = New System.Drawing.Size(1087, 625)
        Me.Name = "FRelevM"
        Me.Text = "FRelevM"
        Me.ResumeLayout(False)

    End Sub

    Private Sub FRelevM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    ''' <summary>
    ''' mm is the month wanted, but the year always comes from today's date, so asking for December
    ''' in January reads December of the new year.
    ''' </summary>
    Sub statA(ByVal mm)
        Dim I As Integer
        Dim lastligneA As Integer
        ' Only row 0 is used; its slots 1 to 40 later become columns 1 to 40 of the new row.
        Dim tabdcu(6, 40)
        xmois1 = mm
        FMenu.tmpA()
        'etat mensuel des achats 
        sql = "select * from Achat where (month(dateO)=?) and (year(dateO)=?) and Err=false "
        cmd1 = New System.Data.OleDb.OleDbCommand(sql)
        ' OleDb binds parameters by position, not by name, so these values fill the ? in the
        ' query in order. Val turns the month into a number.
        cmd1.Parameters.AddWithValue("@mois", Val(xmois1))
        cmd1.Parameters.AddWithValue("@an", Year(Date.Today))
        dta1 = New System.Data.OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        nb1 = dtt1.Rows.Count()
        'create rows RelmensuelAch for the actual month  
        sql = "select * from RelMensuelAch"
        cmd = New System.Data.OleDb.OleDbCommand(sql)
        dta = New System.Data.OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "RelMensuelAch")
        dtt = dts.Tables("RelMensuelAch")
        nb = dtt.Rows.Count()
        'delete all rows in RelmensuelAch
        For i = 0 To nb - 1 Step 1
            dtt.Rows(i).Delete()
        Next
        cmdb = New System.Data.OleDb.OleDbCommandBuilder(dta)
        ' The command builder makes the DELETE statements that Update sends, so every earlier
        ' summary row is removed before the new one is made.
        dta.Update(dts, "RelMensuelAch")
        xan = Year(Date.Today)
        ' From here on, any failing statement in the sums is skipped silently. A row whose amount
        ' cannot be added just adds nothing to its total.
        On Error Resume Next
        ' Slots 4 to 40 start at 0 so the sums below add to numbers. Slots that no ordre reaches
        ' stay 0, except 14 and 19, which are set later.
        For j As Integer = 4 To 40
            tabdcu(0, j) = 0
        Next
        For i = 0 To nb1 - 1 Step 1
            xordre = dtt1.Rows(i).Item("ordre")
            ' ordre 0 to 2 goes to slots 4 to 6, and ordre 3 to 16 goes to slot ordre+17. For
            ' example, ordre 5 with 200 adds 200 to slot 22. Each matched row also adds its
            ' ContreValDH to slot 7, and rows with any other ordre add nothing anywhere.
            Select Case xordre
                Case 0
                    tabdcu(0, 4) = tabdcu(0, 4) + dtt1.Rows(i).Item("MontantAcheté")
                    tabdcu(0, 7) = tabdcu(0, 7) + dtt1.Rows(i).Item("ContreValDH")
                Case 1
                    tabdcu(0, 5) = tabdcu(0, 5) + dtt1.Rows(i).Item("MontantAcheté")
                    tabdcu(0, 7) = tabdcu(0, 7) + dtt1.Rows(i).Item("ContreValDH")
                Case 2
                    tabdcu(0, 6) = tabdcu(0, 6) + dtt1.Rows(i).Item("MontantAcheté")
                    tabdcu(0, 7) = tabdcu(0, 7) + dtt1.Rows(i).Item("ContreValDH")
                Case 3
                    tabdcu(0, 20) = tabdcu(0, 20) + dtt1.Rows(i).Item("MontantAcheté")
                    tabdcu(0, 7) = tabdcu(0, 7) + dtt1.Rows(i).Item("ContreValDH")
                Case 4
                    tabdcu(0, 21) = tabdcu(0, 21) + dtt1.Rows(i).Item("MontantAcheté")
                    tabdcu(0, 7) = tabdcu(0, 7) + dtt1.Rows(i).Item("ContreValDH")
                Case 5
                    tabdcu(0, 22) = tabdcu(0, 22) + dtt1.Rows(i).Item("MontantAcheté")
                    tabdcu(0, 7) = tabdcu(0, 7) + dtt1.Rows(i).Item("ContreValDH")
                Case 6
                    tabdcu(0, 23) = tabdcu(0, 23) + dtt1.Rows(i).Item("MontantAcheté")
                    tabdcu(0, 7) = tabdcu(0, 7) + dtt1.Rows(i).Item("ContreValDH")
                Case 7
                    tabdcu(0, 24) = tabdcu(0, 24) + dtt1.Rows(i).Item("MontantAcheté")
                    tabdcu(0, 7) = tabdcu(0, 7) + dtt1.Rows(i).Item("ContreValDH")
                Case 8
                    tabdcu(0, 25) = tabdcu(0, 25) + dtt1.Rows(i).Item("MontantAcheté")
                    tabdcu(0, 7) = tabdcu(0, 7) + dtt1.Rows(i).Item("ContreValDH")
                Case 9
                    tabdcu(0, 26) = tabdcu(0, 26) + dtt1.Rows(i).Item("MontantAcheté")
                    tabdcu(0, 7) = tabdcu(0, 7) + dtt1.Rows(i).Item("ContreValDH")
                Case 10
                    tabdcu(0, 27) = tabdcu(0, 27) + dtt1.Rows(i).Item("MontantAcheté")
                    tabdcu(0, 7) = tabdcu(0, 7) + dtt1.Rows(i).Item("ContreValDH")
                Case 11
                    tabdcu(0, 28) = tabdcu(0, 28) + dtt1.Rows(i).Item("MontantAcheté")
                    tabdcu(0, 7) = tabdcu(0, 7) + dtt1.Rows(i).Item("ContreValDH")
                Case 12
                    tabdcu(0, 29) = tabdcu(0, 29) + dtt1.Rows(i).Item("MontantAcheté")
                    tabdcu(0, 7) = tabdcu(0, 7) + dtt1.Rows(i).Item("ContreValDH")
                Case 13
                    tabdcu(0, 30) = tabdcu(0, 30) + dtt1.Rows(i).Item("MontantAcheté")
                    tabdcu(0, 7) = tabdcu(0, 7) + dtt1.Rows(i).Item("ContreValDH")
                Case 14
                    tabdcu(0, 31) = tabdcu(0, 31) + dtt1.Rows(i).Item("MontantAcheté")
                    tabdcu(0, 7) = tabdcu(0, 7) + dtt1.Rows(i).Item("ContreValDH")
                Case 15
                    tabdcu(0, 32) = tabdcu(0, 32) + dtt1.Rows(i).Item("MontantAcheté")
                    tabdcu(0, 7) = tabdcu(0, 7) + dtt1.Rows(i).Item("ContreValDH")
                Case 16
                    tabdcu(0, 33) = tabdcu(0, 33) + dtt1.Rows(i).Item("MontantAcheté")
                    tabdcu(0, 7) = tabdcu(0, 7) + dtt1.Rows(i).Item("ContreValDH")
            End Select
        Next
        ' A failure while the row is built or saved stops here and its error is shown.
        On Error GoTo ErrStatA
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '    create rows RelMensuelAch
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        dtr = dts.Tables("RelMensuelAch").NewRow()
        lastligneA = 0
        ' Slot 1 holds today's date, 2 the month, 3 xcédant, 14 the fixed value 100 and 19 a fixed
        ' label.
        tabdcu(0, 1) = Date.Today
        tabdcu(0, 2) = xmois1
        tabdcu(0, 3) = xcédant
        tabdcu(0, 14) = 100
        tabdcu(0, 19) = " > Touristes étrangers"
        ' Copying by position means the column order of RelMensuelAch must match the slot layout.
        ' A table with fewer than 41 columns raises an error that jumps to ErrStatA.
        For i = 1 To 40
            dtr(i) = tabdcu(0, i)
        Next

        ' Named columns are written after the positional copy, so if one of them also lies in
        ' positions 1 to 40, this value replaces the slot's.
        dtr("NomEtab") = (xEtablis)
        dtr("AdressEtab") = (AdressEtab)
        dtr("NumAutorise") = (codEtablis)
        dtr("VilleEtab") = (xvilleE)
        dtr("Tél") = (xTel)
        dtr("Fax") = (xFax)
        dtr("RC") = (xRC)
        dtr("IF") = (xIF)
        dtr("ICE") = (xICE)
        dtr("CNSS") = (xCNSS)
        dtr("patente") = (xPatente)
        dtr("Compte") = (xCompte)
        dtr("Capital") = (XCapital)
        dts.Tables("RelMensuelAch").Rows.Add(dtr)

        cmdb = New System.Data.OleDb.OleDbCommandBuilder(dta)
        ' This second Update inserts the one new row, leaving RelMensuelAch with that single row.
        dta.Update(dts, "RelMensuelAch")
        Exit Sub
' The deletions were already saved by the first Update, so an error after that point leaves
' RelMensuelAch without the new row.
ErrStatA:
        MsgBox(Err.Description)
    End Sub
End Class
