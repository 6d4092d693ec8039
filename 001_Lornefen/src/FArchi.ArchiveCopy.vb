' Prints sales slips by number range and copies one year's purchase, sales and bank-sale records
' from separate Access files into that year's database. BIB_Click picks the database connection
' from the year box, loads defaults and establishment data, then calls ImpBrdA or ImpBrdV once per
' slip number. ImpBrdV rebuilds the tmpvente table from one slip's Vente rows plus establishment
' header fields, then opens a print form or prints directly. copyA, copyV and copyB each read a
' source .mdb under c:\Gchange\<year>\ and append its rows to the matching table reached through
' cnx1 after connectAncien. All these routines share form-level datasets, adapters, commands and
' counters, so their calls must not overlap.
Imports System.Data.OleDb


Imports System.Threading.Thread
Imports System.IO
Partial Public Class FArchi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' brd is the slip number; OleDb binds parameters by position, so it fills the single ?
    ''' whatever the parameter name.
    ''' </summary>
    Sub ImpBrdV(ByVal brd)
        sql = "select * from Vente where NumBorderau= ?  Order By Heure"
        dts2.Clear()
        cmd2 = New OleDbCommand(sql)
        cmd2.Parameters.AddWithValue("@NumBorderau", brd)
        dta2 = New OleDbDataAdapter(cmd2)
        Dim j, k As Integer
        ' The slip is read through cnx when the year box holds the current year, otherwise through
        ' cnx1, which BIB_Click reaches via connectAncien.
        If Val(Tan.Text) = Year(Today) Then
            cmd2.Connection = cnx
        Else
            cmd2.Connection = cnx1
        End If
        dta2.Fill(dts2, "Vente")
        dtt2 = dts2.Tables("Vente")
        nb2 = dtt2.Rows.Count
        sql = "select * from tmpvente order by Heure"
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "tmpvente")
        dtt = dts.Tables("tmpvente")
        nb1 = dtt.Rows.Count
        ' Every existing tmpvente row is marked deleted and the command builder sends the DELETE
        ' statements, so the table holds only this slip's lines before the copy.
        If nb1 > 0 Then
            For r = 0 To nb1 - 1
                dtt.Rows(r).Delete()
            Next
            cmdb = New OleDbCommandBuilder(dta)
            dta.Update(dts, "tmpvente")
        End If

        For j = 0 To nb2 - 1
            dtr = dts.Tables("tmpvente").NewRow
            ' Columns 1 to 39 are copied by index, so tmpvente and Vente must share that column
            ' order; column 0 is not copied.
            For k = 1 To 39
                dtr(k) = dtt2.Rows(j).Item(k)
            Next
            ' Ligne ends up holding the slip number of the last copied row; when the slip has no
            ' rows it keeps its earlier value.
            Ligne = dtt2.Rows(j).Item("NumBorderau")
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
        ' A blank row is added after the slip lines, so a slip with 3 lines leaves 4 rows in
        ' tmpvente.
        dtr = dts.Tables("tmpvente").NewRow
        dts.Tables("tmpvente").Rows.Add(dtr)
        cmdb1 = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpvente")

        ' With defImp 0, defNbre from 1 to 4 chooses the preview form and any other value opens
        ' none; with defImp 1 FVente.ImpVente prints instead.
        If defImp = 0 Then
            ImpDrct = True
            If defNbre = 1 Then My.Forms.FPV.ShowDialog()
            If defNbre = 2 Then My.Forms.FPVP.ShowDialog()
            If defNbre = 3 Then My.Forms.FPVB1.ShowDialog()
            If defNbre = 4 Then My.Forms.FPVP1B.ShowDialog()
        End If
        If defImp = 1 Then My.Forms.FVente.ImpVente()
    End Sub

    Private Sub BIB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIB.Click
        ' For a past year connectAncien is called with that year before any slip is read, because
        ' ImpBrdV then uses cnx1.
        If Val(Tan.Text) = Year(Today) Then
            connect17()
        Else
            xan = Val(Tan.Text)
            connectAncien(xan)
        End If
        xdate = DT1.Value : xdat1 = DT1.Value : xdat2 = DT2.Value
         

        ' Setting xan here also covers the current-year branch, which did not set it.
        xan = Val(Tan.Text)
     
        Defaut()
        Etab()

     
        If RBAch.Checked = True Then
            n1 = Val(TBonA.Text)
            n2 = Val(TBonA1.Text)
            ' The range is inclusive and runs n2 - n1 + 1 times: from 120 to 123 prints slips 120,
            ' 121, 122 and 123; an end below the start prints nothing.
            For i = 0 To n2 - n1
                ImpBrdA(n1) : n1 = n1 + 1
            Next
        End If

        If RBVent.Checked = True Then
            n1 = Val(TBonV.Text)
            n2 = Val(TBonV1.Text)
            For i = 0 To n2 - n1
                ImpBrdV(n1) : n1 = n1 + 1

            Next
        End If

    End Sub

  

    ''' <summary>
    ''' Each tick moves Label1 10 pixels left and counts the tick in cnt; the label jumps back to
    ''' 850 only when its Left equals exactly 50.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label1.Left = Label1.Left - 10 : cnt = cnt + 1

        If Label1.Left = 50 Then Label1.Left = 850
    End Sub
    ''' <summary>
    ''' aa is the year; the source file is c:\Gchange\&lt;aa&gt;\Acha&lt;aa&gt;.mdb, and Dir returns
    ''' an empty string when it is absent, so the whole copy is skipped.
    ''' </summary>
    Sub copyA(ByVal aa)
        dir1 = "c:\Gchange\" & aa & "\Acha" & aa & ".mdb"
        ff = Dir(dir1, FileAttribute.Directory)
        If ff <> "" Then

            conn = "provider = microsoft.jet.oledb.4.0 ; data source =" & dir1 & ""
            Dim srcCnx As New OleDb.OleDbConnection
            srcCnx.ConnectionString = conn
            srcCnx.Open()
            sql = "select * from Achat "
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = srcCnx
            ' The Finally closes the source connection even when Fill throws; the rows are already
            ' in dts1 before the target is opened.
            Try
                dta1.Fill(dts1, "Achat")
            Finally
                srcCnx.Close()
            End Try
            dtt1 = dts1.Tables("Achat")
            nb = dtt1.Rows.Count
            connectAncien(aa)
            sql = "select * from Achat "
            dts.Clear()
            cmd = New OleDbCommand(sql)
            dta = New OleDbDataAdapter(cmd)
            cmd.Connection = cnx1
            dta.Fill(dts, "Achat")
            dtt = dts.Tables("Achat")

            ' Source rows are only appended; no existing target row is looked up or replaced.
            For i = 0 To nb - 1

                dtr = dts.Tables("Achat").NewRow
                dtr("NumBorderau") = dtt1.Rows(i).Item("NumBorderau")
                dtr("NumBT") = dtt1.Rows(i).Item("NumBT")
                ' The source column date is written to the target column DateO.
                dtr("DateO") = dtt1.Rows(i).Item("date")
                dtr("Heure") = dtt1.Rows(i).Item("Heure")
                dtr("MontantAcheté") = dtt1.Rows(i).Item("MontantAcheté")
                dtr("CoursAppliqué") = dtt1.Rows(i).Item("CoursAppliqué")
                dtr("ContreValDH") = dtt1.Rows(i).Item("ContreValDH")
                dtr("Ordre") = dtt1.Rows(i).Item("Ordre")
                dtr("NatureDevise") = dtt1.Rows(i).Item("NatureDevise")
                dts.Tables("Achat").Rows.Add(dtr)

            Next
            ' The command builder derives the INSERT statement from the select on Achat, so Update
            ' writes every added row in one pass.
            cmdb = New OleDbCommandBuilder(dta)
            dta.Update(dts, "Achat")

        End If
    End Sub


    ''' <summary>
    ''' Same flow as copyA, reading Vente from Vent&lt;aa&gt;.mdb and carrying the client, identity
    ''' document and allocation fields as well.
    ''' </summary>
    Sub copyV(ByVal aa)
        dir1 = "c:\Gchange\" & aa & "\Vent" & aa & ".mdb"
        ff = Dir(dir1, FileAttribute.Directory)
        If ff <> "" Then

            conn = "provider = microsoft.jet.oledb.4.0 ; data source =" & dir1 & ""
            Dim srcCnx As New OleDb.OleDbConnection
            srcCnx.ConnectionString = conn
            srcCnx.Open()
            sql = "select * from Vente "
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = srcCnx
            Try
                dta1.Fill(dts1, "Vente")
            Finally
                srcCnx.Close()
            End Try
            dtt1 = dts1.Tables("Vente")
            nb = dtt1.Rows.Count
            ' The target adapter uses cnx1, so the year's connection has to be set by
            ' connectAncien before Fill.
            connectAncien(aa)
            sql = "select * from Vente "
            dts.Clear()
            cmd = New OleDbCommand(sql)
            dta = New OleDbDataAdapter(cmd)
            cmd.Connection = cnx1
            dta.Fill(dts, "Vente")
            dtt = dts.Tables("vente")

            For i = 0 To nb - 1

                dtr = dts.Tables("Vente").NewRow
                dtr("NumBorderau") = dtt1.Rows(i).Item("NumBorderau")
                dtr("NumBT") = dtt1.Rows(i).Item("NumBT")
                dtr("NatureDevise") = dtt1.Rows(i).Item("NatureDevise")
                dtr("Client") = dtt1.Rows(i).Item("Client")
                dtr("Pièce") = dtt1.Rows(i).Item("Pièce")
                dtr("Mineur") = dtt1.Rows(i).Item("Mineur")
                dtr("NatDotation") = dtt1.Rows(i).Item("NatDotation")
                dtr("CNI") = dtt1.Rows(i).Item("CNI")
                dtr("CodeDot") = dtt1.Rows(i).Item("CodeDot")
                dtr("DateO") = dtt1.Rows(i).Item("date")
                dtr("Heure") = dtt1.Rows(i).Item("Heure")
                dtr("MontantVendu") = dtt1.Rows(i).Item("MontantVendu")
                dtr("CoursAppliqué") = dtt1.Rows(i).Item("CoursAppliqué")
                dtr("ContreValDH") = dtt1.Rows(i).Item("ContreValDH")
                dtr("Ordre") = dtt1.Rows(i).Item("Ordre")
                dtr("Adresse") = dtt1.Rows(i).Item("Adresse")
                dtr("Adresse") = dtt1.Rows(i).Item("Adresse")

                dts.Tables("Vente").Rows.Add(dtr)

            Next
            cmdb = New OleDbCommandBuilder(dta)
            dta.Update(dts, "Vente")

        End If
    End Sub
    ''' <summary>
    ''' Reads the Vente table of Banq&lt;aa&gt;.mdb and appends its rows to the Banque table of the
    ''' year's database.
    ''' </summary>
    Sub copyB(ByVal aa)

        dir1 = "c:\Gchange\" & aa & "\Banq" & aa & ".mdb"
        ff = Dir(dir1, FileAttribute.Directory)

        If ff <> "" Then

            conn = "provider = microsoft.jet.oledb.4.0 ; data source =" & dir1 & ""
            Dim srcCnx As New OleDb.OleDbConnection
            srcCnx.ConnectionString = conn
            srcCnx.Open()
            sql = "select * from Vente "
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = srcCnx
            Try
                dta1.Fill(dts1, "Vente")
            Finally
                srcCnx.Close()
            End Try
            dtt1 = dts1.Tables("Vente")
            nb = dtt1.Rows.Count
            connectAncien(aa)
            sql = "select * from Banque "
            dts.Clear()
            cmd = New OleDbCommand(sql)
            dta = New OleDbDataAdapter(cmd)
            cmd.Connection = cnx1
            dta.Fill(dts, "Banque")
            dtt = dts.Tables("vente")

            For i = 0 To nb - 1

                dtr = dts.Tables("Banque").NewRow
                ' Only nine fields are carried over, with date mapped to DateO as in the other
                ' copies.
                dtr("NumBorderau") = dtt1.Rows(i).Item("NumBorderau")
                dtr("Client") = dtt1.Rows(i).Item("Client")
                dtr("DateO") = dtt1.Rows(i).Item("date")
                dtr("Heure") = dtt1.Rows(i).Item("Heure")
                dtr("MontantVendu") = dtt1.Rows(i).Item("MontantVendu")
                dtr("CoursAppliqué") = dtt1.Rows(i).Item("CoursAppliqué")
                dtr("ContreValDH") = dtt1.Rows(i).Item("ContreValDH")
                dtr("Ordre") = dtt1.Rows(i).Item("Ordre")
                dtr("NatureDevise") = dtt1.Rows(i).Item("NatureDevise")
                dts.Tables("Banque").Rows.Add(dtr)

            Next
            ' The INSERT statements come from the select on Banque, so they cover only the columns
            ' that query returns.
            cmdb = New OleDbCommandBuilder(dta)
            dta.Update(dts, "Banque")

        End If

    End Sub

End Class
