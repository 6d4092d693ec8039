Imports System.Data.OleDb
Imports System.IO
Partial Module Module1


    ''' <summary>
    ''' Rebuilds the DotG table from the four EtatDotation queries, one after another, and then
    ''' writes every DotG row to Dotations-MM-année-code.csv in the application folder. Each block
    ''' adds one query's rows to the same local DotG table and saves them through dta1 before the
    ''' next query is loaded, so DotG ends up holding the rows of all four queries.
    ''' </summary>
    Sub DotG(ByVal dat As Object)
        Dim fi As StreamWriter
        Dim fichier As String
        Dim mois1 As String
        Dim j As Integer
        Dim i As Object
        ' The month passed in goes into the shared xmois1, which later gives the two-digit month
        ' in the file name.
        xmois1 = dat
        Etab()
        codEtablisse()
        sql = "select * from DotG "
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "DotG")
        dtt1 = dts1.Tables("DotG")
        ' This count comes from the DotG rows as loaded, so the loop marks each old row for
        ' deletion.
        nb1 = dtt1.Rows.Count
        For i = 0 To nb1 - 1
            ' Delete only marks each row; the rows are removed from DotG in the database when
            ' dta1.Update runs below, together with the inserts.
            dtt1.Rows(i).Delete()
        Next
        sql = "select * from EtatDotation1"
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "EtatDotation1")
        dtt = dts.Tables("EtatDotation1")
        nb = dtt.Rows.Count
        For i = 0 To nb - 1
            ' NewRow gives a row with DotG's columns, but the row belongs to the table only once
            ' Rows.Add runs.
            dtr1 = dts1.Tables("DotG").NewRow
            For j = 1 To 10
                ' Columns are copied by position, 1 to 10, so each EtatDotation query must keep
                ' the same column order as DotG. Column 0 is left unset on the new row.
                dtr1(j) = dtt.Rows(i)(j)
            Next
            dts1.Tables("DotG").Rows.Add(dtr1)
        Next
        ' The command builder generates the insert and delete commands for dta1 from its select on
        ' DotG, which needs DotG to have a primary key.
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "DotG")
        ' Update accepts the changes, so deleted rows are gone and this count covers only the rows
        ' inserted so far.
        nb1 = dtt1.Rows.Count
        '--------------------------------------------------------------------------------------------
        sql = "select * from EtatDotation2"
        ' Clearing dts empties the rows of the previous EtatDotation table, so dtt holds only this
        ' query's rows.
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "EtatDotation2")
        dtt = dts.Tables("EtatDotation2")
        nb = dtt.Rows.Count
        For i = 0 To nb - 1
            dtr1 = dts1.Tables("DotG").NewRow
            For j = 1 To 10
                dtr1(j) = dtt.Rows(i)(j)
            Next
            dts1.Tables("DotG").Rows.Add(dtr1)
        Next
        ' Each block saves its own inserts before the next query runs, so the CSV lines follow
        ' query order: EtatDotation1 rows first, then 2, 3 and 4.
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "DotG")
        nb1 = dtt1.Rows.Count
        '------------------------------------------
        sql = "select * from EtatDotation3"
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "EtatDotation3")
        dtt = dts.Tables("EtatDotation3")
        nb = dtt.Rows.Count
        For i = 0 To nb - 1
            dtr1 = dts1.Tables("DotG").NewRow
            For j = 1 To 10
                dtr1(j) = dtt.Rows(i)(j)
            Next
            dts1.Tables("DotG").Rows.Add(dtr1)
        Next
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "DotG")
        nb1 = dtt1.Rows.Count
        '--------------------------------------------------
        sql = "select * from EtatDotation4"
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "EtatDotation4")
        dtt = dts.Tables("EtatDotation4")
        nb = dtt.Rows.Count
        For i = 0 To nb - 1
            dtr1 = dts1.Tables("DotG").NewRow
            For j = 1 To 10
                dtr1(j) = dtt.Rows(i)(j)
            Next
            dts1.Tables("DotG").Rows.Add(dtr1)
        Next
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "DotG")
        nb1 = dtt1.Rows.Count
        '----------------------------------------

        mois1 = Trim(Str(xmois1)) : If xmois1 < 10 Then mois1 = "0" & xmois1
        ' For month 3, the name is "Dotations-03-", then année, "-", codetablis1 and ".csv".
        fichier = "Dotations-" & mois1 & "-" & année & "-" & codetablis1 & ".csv"
        fich10 = ""
        fich10 = fichier
        ' The file is opened in overwrite mode, so running the same month again replaces the
        ' existing lines.
        fi = My.Computer.FileSystem.OpenTextFileWriter(Application.StartupPath & "\" & fichier, False)
        xx = ""
        ' With no rows, a single empty line is written so the file still exists.
        If nb1 > 0 Then
            For i = 0 To nb1 - 1
                ' Ten columns are read by name and joined with semicolons in a fixed order, with
                ' no header line and no quoting.
                xx = dtt1.Rows(i).Item("Numautorise") & ";" & dtt1.Rows(i).Item("Mois") & ";" & dtt1.Rows(i).Item("Annee") & ";" & _
                    dtt1.Rows(i).Item("CodeNatDot") & ";" & dtt1.Rows(i).Item("Nom") & ";" & dtt1.Rows(i).Item("NumCNI") & ";" & _
                    dtt1.Rows(i).Item("NumPasseport") & ";" & dtt1.Rows(i).Item("MontantAdulte") & ";" & dtt1.Rows(i).Item("montantEnfant") & ";" & _
                    dtt1.Rows(i).Item("DateOctroi")
                fi.WriteLine(xx)
                xx = ""
            Next i
        Else
            xx = "" : fi.WriteLine(xx) : xx = ""
        End If
        ' Close flushes the buffered lines to the file.
        fi.Close()
        ' fich2 keeps the writer, which is already closed at this point.
        fich2 = fi : fichG = fichier
    End Sub
    ''' <summary>
    ''' Exports ReleveBnk unchanged, one seven-field line per row, to Cession-MM-année-code.csv.
    ''' Unlike DotG and ReleveCSV, the table is only read here, not rebuilt.
    ''' </summary>
    Sub CessionCSV(ByVal dat As Object)
        Dim fi As StreamWriter
        Dim i As Object
        xmois1 = dat : Etab() : codEtablisse()
        sql = "select * from ReleveBnk "
        ' Clearing drops rows left over from an earlier export in this shared dataset.
        dts1.Clear()
        cmd1 = New OleDbCommand(sql) : dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx : dta1.Fill(dts1, "ReleveBnk")
        dtt1 = dts1.Tables("ReleveBnk") : nb1 = dtt1.Rows.Count
        Dim nomfichier As String
        Dim mois1 As String

        ' The same padding as in DotG, for example 7 gives "07".
        mois1 = Trim(Str(xmois1)) : If xmois1 < 10 Then mois1 = "0" & xmois1
        nomfichier = "Cession-" & mois1 & "-" & année & "-" & codetablis1 & ".csv"
        fich10 = "" : fich10 = nomfichier
        ' This overwrites too, so repeated runs replace the lines.
        fi = My.Computer.FileSystem.OpenTextFileWriter(Application.StartupPath & "\" & nomfichier, False)
        xx = ""
        If nb1 > 0 Then
            For i = 0 To nb1 - 1
                xx = dtt1.Rows(i).Item("Numautorise") & ";" & dtt1.Rows(i).Item("Mois") & ";" & dtt1.Rows(i).Item("Annee") & ";" & _
                    dtt1.Rows(i).Item("CodeBnk") & ";" & dtt1.Rows(i).Item("CodeDevise") & ";" & dtt1.Rows(i).Item("MontantDevise") & ";" & _
                     dtt1.Rows(i).Item("ContreValDH")
                fi.WriteLine(xx)
                xx = ""
            Next i
        Else
            xx = "" : fi.WriteLine(xx) : xx = ""
        End If
        fi.Close()
        fich2 = fi : fichG = nomfichier
    End Sub
    ''' <summary>
    ''' Purchases are grouped by Codecedant and summed from MontantAcheté.
    ''' </summary>
    Sub AchatCSV(ByVal dat As Object)
        ReleveCSV(dat, "Achat", "ReleveA", "MontantAcheté", "Codecedant")
    End Sub
    ''' <summary>
    ''' Sales are grouped by CodeDot and summed from MontantVendu.
    ''' </summary>
    Sub VenteCSV(ByVal dat As Object)
        ReleveCSV(dat, "Vente", "ReleveV", "MontantVendu", "CodeDot")
    End Sub
    ''' <summary>
    ''' The month's purchases (ReleveA) or sales (ReleveV): one row per nature of operation and
    ''' currency, summed from the month's slips, then Achat-MM-année-code.csv or Vente-….
    ''' </summary>
    Sub ReleveCSV(ByVal dat As Object, ByVal tabOp As String, ByVal tabRel As String, ByVal colMontant As String, ByVal colNature As String)
        Dim fi As StreamWriter
        Dim i, k As Object
        xmois1 = dat : Etab() : codEtablisse()
        sql = "select * from " & tabRel
        dts1.Clear()
        cmd1 = New OleDbCommand(sql) : dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx : dta1.Fill(dts1, tabRel)
        dtt1 = dts1.Tables(tabRel) : nb1 = dtt1.Rows.Count
        ' Every existing summary row is deleted and saved first. After Update the deleted rows are
        ' gone, so dtt1 is empty and the month's totals start from zero.
        For i = 0 To nb1 - 1
            dtt1.Rows(i).Delete()
        Next
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, tabRel)

        ' The filter tests only the month of dateO and the Err flag, not the year.
        sql = "select * from " & tabOp & " where (month(dateO)=?) and Err=false "
        dts.Clear()
        cmd = New OleDbCommand(sql)
        ' OleDb matches the ? placeholders by position, not by name, so the parameters must be
        ' added in the order of the placeholders in the query.
        cmd.Parameters.AddWithValue("@mois", CInt(xmois1))
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx : dta.Fill(dts, tabOp)
        dtt = dts.Tables(tabOp) : nb = dtt.Rows.Count
        For i = 0 To nb - 1
            trouve = False
            ' This is a linear search for a row with the same nature code and currency. For
            ' example, two slips with nature 3 in EUR for 100 and 50 end up as one row with
            ' MontantDevise 150, and ContreValDH is summed in the same way.
            For k = 0 To dtt1.Rows.Count - 1
                ' Val reads the leading number of the nature code, so "12A" gives 12 and an empty
                ' code gives 0. That value must match the number stored in CodeNatOperation.
                If dtt1.Rows(k)("CodeNatOperation") = Val(dtt.Rows(i)(colNature) & "") And dtt1.Rows(k)("CodeDevise") = dtt.Rows(i)("CodeD") & "" Then
                    dtt1.Rows(k)("MontantDevise") = dtt1.Rows(k)("MontantDevise") + dtt.Rows(i)(colMontant)
                    dtt1.Rows(k)("ContreValDH") = dtt1.Rows(k)("ContreValDH") + dtt.Rows(i)("ContreValDH")
                    trouve = True
                    Exit For
                End If
            Next
            ' A pair with no match starts a new summary row, which later slips with the same pair
            ' then add to.
            If trouve = False Then
                dtr1 = dtt1.NewRow
                dtr1("Numautorise") = codEtablis
                dtr1("Mois") = xmois1
                ' The year stored is the current year, not the year of the slips' dateO.
                dtr1("Annee") = Year(Today)
                dtr1("CodeNatOperation") = Val(dtt.Rows(i)(colNature) & "")
                dtr1("CodeDevise") = dtt.Rows(i)("CodeD") & ""
                dtr1("MontantDevise") = dtt.Rows(i)(colMontant)
                dtr1("ContreValDH") = dtt.Rows(i)("ContreValDH")
                dtt1.Rows.Add(dtr1)
            End If
        Next
        ' This single Update sends one insert for each new summary row built above.
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, tabRel)
        ' After Update the table holds only the inserted summary rows, so nb1 counts the lines to
        ' write.
        nb1 = dtt1.Rows.Count

        Dim nomfichier As String
        Dim mois1 As String
        mois1 = Trim(Str(xmois1)) : If xmois1 < 10 Then mois1 = "0" & xmois1
        nomfichier = tabOp & "-" & mois1 & "-" & année & "-" & codetablis1 & ".csv"
        fich10 = "" : fich10 = nomfichier
        ' The file is opened with append set to False, so it is overwritten on each run.
        fi = My.Computer.FileSystem.OpenTextFileWriter(Application.StartupPath & "\" & nomfichier, False)
        xx = ""
        If nb1 > 0 Then
            For i = 0 To nb1 - 1
                xx = dtt1.Rows(i).Item("Numautorise") & ";" & dtt1.Rows(i).Item("Mois") & ";" & dtt1.Rows(i).Item("Annee") & ";" & _
                    dtt1.Rows(i).Item("CodeNatOperation") & ";" & dtt1.Rows(i).Item("CodeDevise") & ";" & dtt1.Rows(i).Item("MontantDevise") & ";" & _
                     dtt1.Rows(i).Item("ContreValDH")
                fi.WriteLine(xx)
                xx = ""
            Next i
        Else
            ' With no summary rows, the file holds just one empty line.
            xx = "" : fi.WriteLine(xx) : xx = ""
        End If
        fi.Close()
        fich2 = fi : fichG = nomfichier
    End Sub

End Module
