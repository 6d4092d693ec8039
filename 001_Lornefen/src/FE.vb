''' <summary>
''' Sends overdue daily journals and monthly statements when the form loads. Ejournal rows marked
''' "N" and dated before today are sent first, then Emensuel months marked "N", each through a CSV
''' builder followed by FInitier.bworker_dowork. After each successful day FInitier.RempliO is
''' called, and after each error-free month FInitier.rempliOM. tab1 holds first the queued dates and
''' then the queued months, and ii is shared as a counter across envoiJ and both phases. envoiJ, on
''' its own, rebuilds tmpachat for one date from Achat and vente and appends it to
''' c:\Lornefen\Jour.csv.
''' </summary>
Public Class FE
    Public NumB As Integer
    Public ii As Integer
    Public NumBT As String
    Dim taille, dtt, xdt1, br1, xcd1, xdjr, kl1, kl2, kl3, kl4, kl5 As Object
    Dim LaDate, NouvelleDate As Date
    Dim xvalid As Object = "O"
    Dim nActiv As Object = 0
    Dim pass As Object = 0
    ''' <summary>
    ''' Filled from index 1 upward and index 0 is never used, so at most 365 queued entries fit.
    ''' </summary>
    Dim tab1(365) As Object
    Dim Nombre_de_jours As Integer
    Dim Client As New System.Net.WebClient()

    Sub envoiJ(ByVal DT)
        Dim fich1 As String
        Dim fich10 As Object
        Dim xxx As Integer
        ii = 0
        Enregistrement = ""
        ' DateValue drops any time part, so rows match below only when DateO equals this date at
        ' midnight.
        xdate = DateValue(DT)
        rep = xdate
        var1 = codEtablis
        vdat = rep : yy = ""
        For I = 1 To Len(rep) + 2
            xx = Mid(var1, I, 1)
            If xx = "/" Then xx = "-"
            yy = yy & xx
        Next
        vdat = yy : xx = "" : yy = ""
        ' Builds var111 as codEtablis with every "/" turned into "-", so "12/34" becomes "12-34".
        For ii = 1 To Len(var1)
            xx = Mid(var1, ii, 1)
            If xx = "/" Then xx = "-"
            yy = yy & xx
        Next
        var111 = yy
        ' Runs before the copy loops, which write xEtablis, AdressEtab, xTel and the other
        ' establishment values into every row.
        Etab()
        codEtablisse()
        '*****préparation du Fichier
        sql = "select * from tmpachat order by Heure"
        ' Empties tmpachat by loading all its rows, marking each one Deleted and pushing the
        ' deletions back through Update.
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "tmpachat")
        dtt1 = dts1.Tables("tmpachat")
        nb1 = dtt1.Rows.Count
        For ii = 0 To nb1 - 1
            ' Delete only marks the row, so the collection keeps its size and the ascending index
            ' stays valid.
            dtt1.Rows(ii).Delete()
        Next
        ' Met à jour la BDD
        cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
        ' The command builder derives DELETE and INSERT commands from the select, which needs a
        ' primary key on tmpachat.
        dta1.Update(dts1, "tmpachat")


        '*****traitement des Achats du jour
        'on charge le dataset depuis la table
        sql = "select * from Achat "
        ' Clear empties every table in dts, so rows left from an earlier load are not compared
        ' again.
        dts.Clear()
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Achat")
        dtt = dts.Tables("Achat")
        nb = dtt.Rows.Count
        For ii = 0 To nb - 1
            ' The whole Achat table is loaded and filtered here in memory on DateO.
            If dtt.Rows.Item(ii).Item("DateO") = xdate Then
                'remplit le dataset ds1 la table ds1.tablemois de la journée
                dtr1 = dts1.Tables("tmpachat").NewRow()
                dtr1("DateO") = xdate
                dtr1("Heure") = dtt.Rows.Item(ii).Item("Heure")
                dtr1("NatureDevise") = dtt.Rows.Item(ii).Item("NatureDevise")
                dtr1("MontantAcheté") = dtt.Rows.Item(ii).Item("MontantAcheté")
                ' The bought amount is copied into MontantDevise as well, so purchases and sales
                ' share one amount column in the CSV.
                dtr1("MontantDevise") = dtt.Rows.Item(ii).Item("MontantAcheté")
                dtr1("CoursAppliqué") = dtt.Rows.Item(ii).Item("CoursAppliqué")
                dtr1("ContreValDH") = dtt.Rows.Item(ii).Item("ContreValDH")
                dtr1("Numborderau") = dtt.Rows.Item(ii).Item("Numborderau")
                dtr1("NumBT") = dtt.Rows.Item(ii).Item("NumBT")
                dtr1("Codepays") = dtt.Rows.Item(ii).Item("Codepays")
                dtr1("Ordre") = dtt.Rows.Item(ii).Item("Ordre")
                dtr1("CodeD") = dtt.Rows.Item(ii).Item("CodeD")
                dtr1("Client") = dtt.Rows.Item(ii).Item("Client")
                ' For purchases the codecedant value fills NatDotation.
                dtr1("NatDotation") = dtt.Rows.Item(ii).Item("codecedant")
                dtr1("Pièce") = dtt.Rows.Item(ii).Item("Pièce")
                dtr1("NID") = dtt.Rows.Item(ii).Item("NID")
                dtr1("DimpN") = dtt.Rows.Item(ii).Item("DimpN")
                dtr1("DimpD") = dtt.Rows.Item(ii).Item("DimpD")
                dtr1("Cédants") = dtt.Rows.Item(ii).Item("Cédants")
                dtr1("NomEtab") = xEtablis
                dtr1("AdressEtab") = AdressEtab
                dtr1("NumAutorise") = codEtablis
                dtr1("VilleEtab") = xvilleE
                dtr1("Tél") = xTel
                dtr1("Fax") = xFax
                dtr1("RC") = xRC
                dtr1("IF") = xIF
                dtr1("ICE") = xICE
                dtr1("CNSS") = xCNSS
                dtr1("patente") = xPatente
                dtr1("Compte") = xCompte
                dtr1("Capital") = XCapital
                dts1.Tables("tmpachat").Rows.Add(dtr1)
                cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
                ' Update runs after each added row, so each matching purchase is inserted into the
                ' database at once.
                dta1.Update(dts1, "tmpachat")
            End If
        Next
        '*********traitement des ventes du jour
        'on charge le dataset depuis la table
        sql = "select * from vente "
        dts.Clear()
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "vente")
        dtt = dts.Tables("vente")
        nb = dtt.Rows.Count
        For ii = 0 To nb - 1
            If dtt.Rows(ii).Item("DateO") = xdate Then
                dtr1 = dts1.Tables("tmpachat").NewRow()
                dtr1("DateO") = xdate
                dtr1("Heure") = dtt.Rows.Item(ii).Item("Heure")
                dtr1("NatureDevise") = dtt.Rows.Item(ii).Item("NatureDevise")
                dtr1("MontantVendu") = dtt.Rows.Item(ii).Item("MontantVendu")
                ' The sold amount fills MontantDevise, the same column that holds purchase
                ' amounts.
                dtr1("MontantDevise") = dtt.Rows.Item(ii).Item("MontantVendu")
                dtr1("CoursAppliqué") = dtt.Rows.Item(ii).Item("CoursAppliqué")
                dtr1("ContreValDH") = dtt.Rows.Item(ii).Item("ContreValDH")
                dtr1("Numborderau") = dtt.Rows.Item(ii).Item("Numborderau")
                dtr1("NumBT") = dtt.Rows.Item(ii).Item("NumBT")
                ' For sales the codeDot value fills NatDotation.
                dtr1("NatDotation") = dtt.Rows.Item(ii).Item("codeDot")
                dtr1("Codepays") = dtt.Rows.Item(ii).Item("Codepays")
                dtr1("Ordre") = dtt.Rows.Item(ii).Item("Ordre")
                dtr1("CodeD") = dtt.Rows.Item(ii).Item("CodeD")
                dtr1("Client") = dtt.Rows.Item(ii).Item("Client")
                dtr1("Cédants") = dtt.Rows.Item(ii).Item("Cédants")
                dtr1("Pièce") = dtt.Rows.Item(ii).Item("Pièce")
                dtr1("NID") = dtt.Rows.Item(ii).Item("NID")
                ' Sales keep their RAN and RAD values in the DimpN and DimpD columns.
                dtr1("DimpN") = dtt.Rows.Item(ii).Item("RAN")
                dtr1("DimpD") = dtt.Rows.Item(ii).Item("RAD")
                dtr1("NomEtab") = xEtablis
                dtr1("AdressEtab") = AdressEtab
                dtr1("NumAutorise") = codEtablis
                dtr1("VilleEtab") = xvilleE
                dtr1("Tél") = xTel
                dtr1("Fax") = xFax
                dtr1("RC") = xRC
                dtr1("IF") = xIF
                dtr1("ICE") = xICE
                dtr1("CNSS") = xCNSS
                dtr1("patente") = xPatente
                dtr1("Compte") = xCompte
                dtr1("Capital") = XCapital
                dts1.Tables("tmpachat").Rows.Add(dtr1)
                cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
                dta1.Update(dts1, "tmpachat")
            End If
        Next
        ' Reloading after Clear gives purchases and sales together in one table, ordered by Heure.
        dts1.Clear()
        'preparation du csv
        sql = "select * from tmpachat order by Heure"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "tmpachat")
        dtt1 = dts1.Tables("tmpachat")
        nb1 = dtt1.Rows.Count
        fich1 = "c:\Lornefen\Jour.csv"
        ' The writer opens in append mode, so each call adds lines after whatever Jour.csv already
        ' holds.
        Dim sw As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter("c:\Lornefen\Jour.csv", True)
        xx = ""
        For ii = 0 To nb1 - 1
            For xxx = 1 To 40
                ' Takes 8 characters from position 12 of Heure's text. For text shaped "dd/mm/yyyy
                ' hh:mm:ss", that gives the "hh:mm:ss" part.
                fich10 = Mid(dtt1.Rows(ii).Item("Heure"), 12, 8)
                ' Joins 17 fields with ";" and no quoting, so a value that contains ";" shifts the
                ' later columns.
                xx = dtt1.Rows(ii).Item("Numautorise") & ";" & dtt1.Rows(ii).Item("DateO") & ";" & dtt1.Rows(ii).Item("NumBT") & ";" & dtt1.Rows(ii).Item("CodeD") & ";" & fich10 & ";" & dtt1.Rows(ii).Item("Cédants") & ";" & dtt1.Rows(ii).Item("CodePays") & ";" & dtt1.Rows(ii).Item("Client") & ";" & dtt1.Rows(ii).Item("NID") & ";" & dtt1.Rows(ii).Item("Pièce") & ";" & dtt1.Rows(ii).Item("Adresse") & ";" & dtt1.Rows(ii).Item("DimpN") & ";" & dtt1.Rows(ii).Item("DimpD") & ";" & dtt1.Rows(ii).Item("NatDotation") & ";" & dtt1.Rows(ii).Item("MontantDevise") & ";" & dtt1.Rows(ii).Item("CoursAppliqué") & ";" & dtt1.Rows(ii).Item("ContreValDH")
            Next
            ' Writes one line per tmpachat row.
            sw.WriteLine(xx) : xx = ""
        Next
        sw.Close()
    End Sub

    Private Sub FE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim xdat As String
        Dim xmois As Integer
        Dim iii As Integer
        Dim xmois1 As String

        sql = "select * from Ejournal order by Num"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Ejournal")
        dtt1 = dts1.Tables("Ejournal")
        nb = dtt1.Rows.Count
        xdjr = Today
        ' Starts True. The success or error message after the daily phase depends on its value
        ' once the sends are done.
        ValEnvoi = True

        Dim ravtomobil As Integer
        iii = 0
        For ii = 0 To nb - 1
            xvalid = dtt1.Rows(ii).Item("Valid")
            xdt1 = dtt1.Rows(ii).Item("DateJ")
            ' Queues only days marked "N" that lie strictly before today. Run on the 10th with
            ' unsent rows for the 8th, 9th and 10th, tab1(1) gets the 8th, tab1(2) gets the 9th,
            ' and iii ends at 2.
            If xvalid = "N" And DateValue(xdt1) < DateValue(xdjr) Then
                iii = iii + 1
                tab1(iii) = xdt1
            End If
        Next
        If iii > 0 Then
        End If

        Dim acount As String
        acount = Dir(Application.StartupPath & "\*.csv")

        ' Deletes every CSV in the startup folder before the daily files are built.
        If acount <> "" Then Kill(Application.StartupPath & "\*.csv")


        If iii > 0 Then
            nActiv = 1
            ii = 1 : EnvJ = True : EnvM = False
            Do
                ' xdat1 stays the first queued date and xdat2 ends as the last one processed, and
                ' both are used in the success message.
                xdat1 = tab1(1)
                xdat2 = tab1(ii)
                ' Each day sends two files, the journal and then its error journal, each built
                ' just before its send.
                JourCSV(xdat2)
                FInitier.bworker_dowork(fich10, 1)
                JourErrCSV(xdat2)
                FInitier.bworker_dowork(fich10, 1)
                ii = ii + 1
                ' Marks the day as sent only while ValEnvoi is still True. Otherwise the loop
                ' stops and later days stay queued.
                If ValEnvoi = True Then
                    FInitier.RempliO()
                Else
                    Exit Do : PassEnvoiG = False
                End If

            Loop Until (ii - 1) = iii Or PassEnvoiG = False
        End If
        If ValEnvoi = True Then
            ' Nothing is shown when no day was pending, one date is shown for a single day, and
            ' the range xdat1 to xdat2 is shown for several.
            If iii = 1 Then
                MsgBox("Journal du: " & xdat1 & "  Envoyé avec succé !")
            End If
            If iii > 1 Then
                MsgBox("Journal du: " & xdat1 & " au: " & xdat2 & "  Envoyés avec succé !")
            End If
        Else
            MsgBox("Erreur d'envoi!")
        End If
        '############# releves mensuels ##############################
        sql = "select * from Emensuel order by Num"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Emensuel")
        dtt1 = dts1.Tables("Emensuel")
        nb = dtt1.Rows.Count
        xdjr = Today
        ' iii is reset, so the monthly queue overwrites the dates in tab1 from index 1.
        xmois = Month(Today) : iii = 0
        For ii = 0 To nb - 1
            xvalid = "O"
            xvalid = dtt1.Rows(ii).Item(3)
            moisenv = dtt1.Rows(ii).Item(4)
            ' Item(3) and Item(4) are read by position, so the Emensuel column order must not
            ' change. While the system year is one past AnFin (the year not yet rolled over), the
            ' second test queues that year's December, which the first test never reaches.
            If (xvalid = "N" And moisenv < xmois) Or (xvalid = "N" And année = AnFin + 1 And moisenv = 12) Then
                iii = iii + 1
                ' Pads single-digit months, so 3 becomes "03" and 12 stays 12.
                If moisenv < 10 Then moisenv = "0" & moisenv
                tab1(iii) = moisenv
            End If
        Next
        acount = Dir(Application.StartupPath & "\*.csv")

        ' Clears CSVs again before the monthly files are built.
        If acount <> "" Then Kill(Application.StartupPath & "\*.csv")
        If iii > 0 Then
            ii = 1 : PassEnvoiG = True : EnvJ = False : EnvM = True
            Dim errMois As Boolean
            ' From here a runtime error moves on to the next statement. Each step checks Err and
            ' clears it, so a failing file marks its month without stopping the other files or
            ' later months.
            On Error Resume Next
            For xmois = 1 To iii
                moisenv = tab1(xmois)
                errMois = False
                ' Resetting fich10 before each builder keeps the previous file's value from being
                ' sent again.
                fich10 = ""
                FEnvoi.Label1.Text = "Mensuel: " & moisenv
                AchatCSV(moisenv)
                If Err.Number <> 0 Then errMois = True : Err.Clear()

                FInitier.bworker_dowork(fich10, 1)
                If Err.Number <> 0 Then errMois = True : Err.Clear()


                fich10 = ""
                VenteCSV(moisenv)
                If Err.Number <> 0 Then errMois = True : Err.Clear()

                FInitier.bworker_dowork(fich10, 1)
                If Err.Number <> 0 Then errMois = True : Err.Clear()


                fich10 = ""
                recapCSV(moisenv)
                If Err.Number <> 0 Then errMois = True : Err.Clear()

                FInitier.bworker_dowork(fich10, 1)
                If Err.Number <> 0 Then errMois = True : Err.Clear()


                fich10 = ""
                CessionCSV(moisenv)
                If Err.Number <> 0 Then errMois = True : Err.Clear()

                FInitier.bworker_dowork(fich10, 1)
                If Err.Number <> 0 Then errMois = True : Err.Clear()


                fich10 = ""
                DotG(moisenv)
                If Err.Number <> 0 Then errMois = True : Err.Clear()

                FInitier.bworker_dowork(fich10, 1)
                If Err.Number <> 0 Then errMois = True : Err.Clear()


                ' Runs once per month, after all five files of that month were built and sent
                ' without a runtime error.
                If errMois Then
                    PassEnvoiG = False
                Else
                    FInitier.rempliOM()
                End If

            Next xmois
            ' PassEnvoiG is set True before the loop and False by any failing month, so success is
            ' reported only when every queued month passed.
            If PassEnvoiG = True Then
                MsgBox("Relevés Mensuels envoyés avec succés !")

            Else
                MsgBox("Erreur d'envoi! Serveur Ocuppé")

            End If

        End If
        ' Shown after both phases. The End that follows terminates the whole application, not just
        ' this form.
        MsgBox("ok")
        End
    End Sub
End Class
