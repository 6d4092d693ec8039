' Writes two semicolon-separated text files into the application's startup folder from the shared
' OleDb connection cnx. JourErrCSV rebuilds the JournalErr table: it empties it, copies in the
' purchase and sale error rows whose DateO equals the given date, reads the table back sorted by
' HeureB and writes one line per row. recapCSV writes every Recap row for a month. Both call Etab
' and codEtablisse before using the establishment codes, and both reuse the module's shared
' adapters, datasets and scratch variables.
Imports System.Data.OleDb
Imports System.Math
Imports System.Net
Partial Module Module1
    'Variables de connexion à la base de données

    Public var1 As Object

    ''' <summary>
    ''' xmois1 takes the month number passed to recapCSV; année goes into the recap file name, but
    ''' this code never assigns it, so it must be set before recapCSV runs.
    ''' </summary>
    Public xmois1, année As Object
    ''' <summary>
    ''' recapCSV sets this to the recap file name alone, without the startup folder path.
    ''' </summary>
    Public fichG As Object

    '---------------------------------------------------------------------------------
    Sub JourErrCSV(ByVal xdt)

        ' xdate keeps the date as given, for matching DateO; vdat becomes a copy with each "/"
        ' turned into "-" for the file name, so dd/mm/yyyy gives dd-mm-yyyy.
        xdate = xdt
        rep = xdate

        var1 = rep
        vdat = rep
        yy = ""
        ' The loop runs two positions past the end; Mid returns an empty string there, so those
        ' passes add nothing.
        For i As Object = 1 To Len(rep) + 2
            xx = Mid(var1, i, 1)
            If xx = "/" Then xx = "-"
            yy = yy & xx
        Next i
        vdat = yy

        'Chercher les parametres du système
        Etab()
        codEtablisse()

        'Vider la table JournalErr
        sql = "select * from JournalErr order by HeureB"
        ' Every JournalErr row is marked deleted and the deletes are pushed through a command
        ' builder, so the journal then holds only the rows copied below.
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "JournalErr")
        dtt1 = dts1.Tables("JournalErr")
        nb1 = dtt1.Rows.Count
        For i As Object = 0 To nb1 - 1
            dtt1.Rows(i).Delete()
        Next i
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "JournalErr")


        'Remplir la table JournalErr avec les tables erronnees

        sql = "select * from AchatErr"
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "AchatErr")
        dtt = dts.Tables("AchatErr")
        nb = dtt.Rows.Count
        For i As Object = 0 To nb - 1
            ' Purchase rows fill MontantA and sale rows fill MontantV, but both fill
            ' MontantDevise, which is the single amount column the export reads.
            If dtt.Rows(i).Item("DateO") = xdate Then
                dtr1 = dts1.Tables("JournalErr").NewRow
                dtr1.Item("DateB") = xdate
                dtr1.Item("HeureB") = dtt.Rows(i).Item("Heure")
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
                dtr1.Item("NumAutorise") = codEtablis
                dts1.Tables("JournalErr").Rows.Add(dtr1)

                ' Each added row is sent to the database right away; the update after the loop
                ' then has only rows not yet sent, if any.
                cmdb1 = New OleDbCommandBuilder(dta1)
                dta1.Update(dts1, "JournalErr")
            End If
        Next
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "JournalErr")

        sql = "select * from venteErr"
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "venteErr")
        dtt = dts.Tables("venteErr")
        nb = dtt.Rows.Count

        For i As Object = 0 To nb - 1
            ' Sale rows leave NumdeclarImport and DatedeclarImport unset, and take NatDot from
            ' CodeDot rather than Codecedant.
            If dtt.Rows(i).Item("DateO") = xdate Then
                dtr1 = dts1.Tables("JournalErr").NewRow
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
                dts1.Tables("JournalErr").Rows.Add(dtr1)

                cmdb1 = New OleDbCommandBuilder(dta1)
                dta1.Update(dts1, "JournalErr")
            End If
        Next
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "JournalErr")


        ' Reading the table back sorted by HeureB interleaves purchases and sales by time in the
        ' file, instead of listing all purchases first.
        sql = "select * from JournalErr order by HeureB"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "JournalErr")
        dtt1 = dts1.Tables("JournalErr")
        nb1 = dtt1.Rows.Count

        'Fichiers 1
        Dim ch10 As String
        ' The file name is the dashed date, then codetablis1, then "-err.csv", placed under
        ' Application.StartupPath.
        ch10 = vdat & "-" & codetablis1 & "-err.csv"
        fich10 = ""
        fich10 = ch10


        'Ouverture du journal et remplissage

        On Error Resume Next
        ' From here on errors are skipped, so if the file cannot be opened, the writes and Close
        ' fail silently and the sub still returns normally.
        Dim cj As System.IO.StreamWriter
        ' The writer opens in overwrite mode, so exporting the same day again replaces the lines
        ' already in the file.
        cj = My.Computer.FileSystem.OpenTextFileWriter(Application.StartupPath & "\" & ch10, False)
        xx = ""
        'Monter les enregs
        If nb1 > 0 Then
            For t As Object = 0 To nb1 - 1
                ' Each line has 17 fields in fixed order joined by ";" without quoting; Right
                ' keeps the last eight characters of HeureB, which is the hh:mm:ss part when the
                ' value prints as a date and time.
                xx = dtt1.Rows(t).Item("Numautorise") & ";" & dtt1.Rows(t).Item("DateB") & ";" & dtt1.Rows(t).Item("Numbord") & ";" & dtt1.Rows(t).Item("CodeDevise") & ";" & Microsoft.VisualBasic.Right(dtt1.Rows(t).Item("HeureB"), 8) & ";" _
                   & dtt1.Rows(t).Item("NatureCli") & ";" & dtt1.Rows(t).Item("CodePays") & ";" & dtt1.Rows(t).Item("NomClient") & ";" & dtt1.Rows(t).Item("NatureID") & ";" & dtt1.Rows(t).Item("NumID") & ";" & dtt1.Rows(t).Item("Adresse") & ";" _
                   & dtt1.Rows(t).Item("NumDeclarImport") & ";" & dtt1.Rows(t).Item("DateDeclarImport") & ";" & dtt1.Rows(t).Item("NatDot") & ";" & dtt1.Rows(t).Item("MontantDevise") & ";" & dtt1.Rows(t).Item("Cours") & ";" & dtt1.Rows(t).Item("ContreValDH")
                cj.WriteLine(xx)
                xx = ""
            Next
        Else
            ' With no rows the file is still created, holding one empty line.
            xx = ""
            cj.WriteLine(xx)
            xx = ""
        End If

        cj.Close()

        ' fich2 receives the writer after it has been closed.
        fich2 = cj

    End Sub
    Sub recapCSV(ByVal dat)

        xmois1 = dat

        'Chercher les parametres du système
        Etab()
        codEtablisse()

        ' All Recap rows are read with no filter on the month, so the file holds whatever the
        ' table contains.
        sql = "select * from Recap "
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Recap")
        dtt1 = dts1.Tables("Recap")
        nb1 = dtt1.Rows.Count


        'Fichiers 
        Dim ch10 As String
        ' Str puts a leading space before a positive number, which Trim removes; months under 10
        ' get a leading zero, so 3 gives "03" and 11 stays "11".
        Dim xmoisStr As String = Trim(Str(xmois1))
        If xmois1 < 10 Then xmoisStr = "0" & xmois1
        ' For month 3 this yields "Recap-03-" followed by année, a dash, codetablis1 and ".csv".
        ch10 = "Recap-" & xmoisStr & "-" & année & "-" & codetablis1 & ".csv"
        fich10 = ""
        fich10 = ch10

        'Ouverture du journal et remplissage

        Dim cj As System.IO.StreamWriter
        ' Overwrite mode here too, so a second run for the same month replaces the rows in the file.
        cj = My.Computer.FileSystem.OpenTextFileWriter(Application.StartupPath & "\" & ch10, False)
        xx = ""
        'Monter les enregs
        If nb1 > 0 Then
            For t As Object = 0 To nb1 - 1
                ' Eight fields per row: Numautorise, Mois, Annee, CodeD, then MTA, CVA, MTV and
                ' CVV.
                xx = dtt1.Rows(t).Item("Numautorise") & ";" & dtt1.Rows(t).Item("Mois") & ";" & dtt1.Rows(t).Item("Annee") & ";" & dtt1.Rows(t).Item("CodeD") & ";" & dtt1.Rows(t).Item("MTA") & ";" & dtt1.Rows(t).Item("CVA") & ";" & dtt1.Rows(t).Item("MTV") & ";" & dtt1.Rows(t).Item("CVV")
                cj.WriteLine(xx)
                xx = ""
            Next
        Else
            ' As in the journal export, an empty Recap still produces a file with one blank line.
            xx = ""
            cj.WriteLine(xx)
            xx = ""
        End If


        cj.Close()

        fich2 = cj
        ' fichG gets the bare file name, so any caller building a full path must add the startup
        ' folder itself.
        fichG = ch10

    End Sub

End Module
