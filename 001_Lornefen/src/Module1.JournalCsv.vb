' Rebuilds the Journal table for one operation date and exports it as a semicolon-separated file
' named after that date. The date is first turned into a file-name form, and then the Journal rows
' are deleted in the database. Matching Achat rows and then matching vente rows are copied in as
' new Journal rows. Journal is then reloaded and written one line per row. The shared dataset,
' adapter and command fields (dts, dts1, dta, dta1, cmd, cmd1) are reused across these steps, so
' they are cleared and rebuilt before each load.
Imports System.IO

Partial Module Module1
    ''' <summary>
    ''' Collects the date text with each "/" turned into "-", and that result is used as the
    ''' file-name prefix.
    ''' </summary>
    Public yy As Object
    Public codEtablis As String
    ''' <summary>
    ''' Holds the date as passed in, and it is scanned character by character to build yy.
    ''' </summary>
    Public rep As Object

    ''' <summary>
    ''' Rebuilds the Journal table from the purchases and sales of the given date, then writes it
    ''' to a CSV file. dts and dts1 must already exist, because they are cleared here before use.
    ''' </summary>
    Sub JourCSV(ByVal xdt)
        Dim writer As StreamWriter
        Dim i, j
        Dim codd
        Dim annee As String

        Dim nomfich As String


        xdate = xdt

        rep = xdate
        codd = rep

        annee = ""
        yy = ""
        ' Running two past the length is harmless because Mid returns an empty string beyond the
        ' end. For example, "a/b" becomes "a-b".
        For j = 1 To Len(rep) + 2
            xx = Mid(codd, j, 1)
            If xx = "/" Then
                xx = "-"


            End If
            yy = yy & xx
        Next
        annee = yy

        Etab()
        codEtablisse()


        ' Journal is loaded only so every row can be marked deleted. The command builder then
        ' derives the DELETE statements that Update sends to the database.
        sql = "select * from Journal order by HeureB"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Journal")
        dtt1 = dts1.Tables("Journal")
        nb1 = dtt1.Rows.Count


        For j = 0 To nb1 - 1
            dtt1.Rows(j).Delete()
        Next
        cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Journal")

        sql = "select * from Achat"
        dts.Clear()
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Achat")
        dtt = dts.Tables("Achat")
        nb = dtt.Rows.Count

        For i = 0 To nb - 1
            ' Rows are filtered in memory against xdate rather than in the SQL, so the whole Achat
            ' table is read.
            If dtt.Rows(i).Item("DateO") = xdate Then
                dtr1 = dts1.Tables("Journal").NewRow
                dtr1.Item("DateB") = xdate
                dtr1.Item("HeureB") = dtt.Rows(i).Item("Heure")

                ' Purchases fill MontantA and sales fill MontantV. Both also fill MontantDevise,
                ' which is the amount column the export reads.
                dtr1.Item("MontantA") = dtt.Rows(i).Item("MontantAcheté")
                dtr1.Item("MontantDevise") = dtt.Rows(i).Item("MontantAcheté")
                dtr1.Item("Cours") = dtt.Rows(i).Item("CoursAppliqué")

                dtr1.Item("ContreValDH") = dtt.Rows(i).Item("ContreValDH")
                dtr1.Item("Numbord") = dtt.Rows(i).Item("NumBT")


                dtr1.Item("NumdeclarImport") = dtt.Rows(i).Item("DImpN")
                dtr1.Item("DatedeclarImport") = dtt.Rows(i).Item("DImpD")

                dtr1.Item("CodeDevise") = dtt.Rows(i).Item("CodeD")
                dtr1.Item("NomClient") = dtt.Rows(i).Item("Client")
                dtr1.Item("Adresse") = dtt.Rows(i).Item("Adresse")
                dtr1.Item("CodePays") = dtt.Rows(i).Item("CodePays")

                dtr1.Item("NumID") = dtt.Rows(i).Item("Pièce")
                dtr1.Item("NatureCli") = dtt.Rows(i).Item("Cédants")
                dtr1.Item("NatureID") = dtt.Rows(i).Item("NID")

                dtr1.Item("NatDot") = dtt.Rows(i).Item("Codecedant")
                ' Every row gets the same establishment value, whatever is in codEtablis when this
                ' runs.
                dtr1.Item("NumAutorise") = codEtablis
                dts1.Tables("Journal").Rows.Add(dtr1)
                cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
                ' Each added row is saved immediately, so rows inserted before a failure stay in
                ' Journal.
                dta1.Update(dts1, "Journal")
            End If
        Next


        cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Journal")

        sql = "select * from vente"
        dts.Clear()
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "vente")
        dtt = dts.Tables("vente")
        nb = dtt.Rows.Count

        For i = 0 To nb - 1
            If dtt.Rows(i).Item("DateO") = xdate Then
                ' Sale rows leave NumdeclarImport and DatedeclarImport unset. Their NatDot comes
                ' from CodeDot instead of Codecedant.
                dtr1 = dts1.Tables("Journal").NewRow
                dtr1.Item("DateB") = xdate
                dtr1.Item("HeureB") = dtt.Rows(i).Item("Heure")

                dtr1.Item("MontantDevise") = dtt.Rows(i).Item("MontantVendu")

                dtr1.Item("MontantV") = dtt.Rows(i).Item("MontantVendu")

                dtr1.Item("Cours") = dtt.Rows(i).Item("CoursAppliqué")
                dtr1.Item("ContreValDH") = dtt.Rows(i).Item("ContreValDH")
                dtr1.Item("Numbord") = dtt.Rows(i).Item("NumBT")
                dtr1.Item("Adresse") = dtt.Rows(i).Item("Adresse")
                dtr1.Item("CodePays") = dtt.Rows(i).Item("CodePays")
                dtr1.Item("CodeDevise") = dtt.Rows(i).Item("CodeD")
                dtr1.Item("NomClient") = dtt.Rows(i).Item("Client")

                dtr1.Item("NumID") = dtt.Rows(i).Item("Pièce")
                dtr1.Item("NatureCli") = dtt.Rows(i).Item("Cédants")
                dtr1.Item("NatureID") = dtt.Rows(i).Item("NID")
                dtr1.Item("NatDot") = dtt.Rows(i).Item("CodeDot")
                dtr1.Item("NumAutorise") = codEtablis
                dts1.Tables("Journal").Rows.Add(dtr1)
                cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
                dta1.Update(dts1, "Journal")
            End If
        Next

        cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Journal")

        ' This reload reads back what was just saved, and the file is written from these rows and
        ' not from the in-memory inserts.
        sql = "select * from Journal order by DateB"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Journal")
        dtt1 = dts1.Tables("Journal")
        nb1 = dtt1.Rows.Count

        ' The file name has the form prefix-codetablis1-v02.csv, and it is kept in fich10 for use
        ' elsewhere.
        nomfich = annee & "-" & codetablis1 & "-" & "v02.csv"
        fich10 = ""
        fich10 = nomfich
        ' The file is opened in overwrite mode, so exporting the same date again replaces the
        ' existing file.
        writer = My.Computer.FileSystem.OpenTextFileWriter(Application.StartupPath & "\" & nomfich, False)
        Try


        xx = ""
        If nb1 > 0 Then
            For i = 0 To nb1 - 1
                ' Each line carries 17 fields in a fixed order with no header row. Right(..., 8)
                ' keeps the last eight characters of HeureB, so a value ending in 14:05:30 gives
                ' 14:05:30.
                xx = dtt1.Rows(i).Item("Numautorise") & ";" & dtt1.Rows(i).Item("DateB") & ";" & dtt1.Rows(i).Item("Numbord") & ";" & dtt1.Rows(i).Item("CodeDevise") & ";" & Right(dtt1.Rows(i).Item("HeureB"), 8) & ";" & dtt1.Rows(i).Item("NatureCli") & ";" & dtt1.Rows(i).Item("CodePays") & ";" & dtt1.Rows(i).Item("NomClient") & ";" & dtt1.Rows(i).Item("NatureID") & ";" & dtt1.Rows(i).Item("NumID") & ";" & dtt1.Rows(i).Item("Adresse") & ";" & dtt1.Rows(i).Item("NumDeclarImport") & ";" & dtt1.Rows(i).Item("DateDeclarImport") & ";" & dtt1.Rows(i).Item("NatDot") & ";" & dtt1.Rows(i).Item("MontantDevise") & ";" & dtt1.Rows(i).Item("Cours") & ";" & dtt1.Rows(i).Item("ContreValDH")
                writer.WriteLine(xx)
                xx = ""
            Next
        Else
            ' When no rows match, the file still gets created and holds a single empty line.
            xx = ""
            writer.WriteLine(xx)
            xx = ""
        End If
        Finally
        ' Closing in Finally releases the file even if a row value fails to concatenate.
        writer.Close()
        End Try

        fich2 = writer
    End Sub

End Module
