Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class FInitier
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refreshes the day's banknote rates at most once a day. If the first row of CoursJ20 is not
    ''' dated today, it reads the central bank page through Excel, rewrites the 16 rate rows, saves
    ''' them, then runs Cours2 and EnvoiFtpB.
    ''' </summary>
    Sub cours1()
        Dim datej, ch, chds, chdsm As String
        Dim i, J, s As Integer
        Dim Cours(6, 32) As Double
        Dim Cstock(2, 32), coursBis(2, 68) As Double
        Dim lc As String

        Dim donne, dat As Boolean
        Dim dip, A1, A2, A3, B1, B2, B3, b11 As Double
        Dim N, p, nc As Object


        dat = False
        ' This is the first 10 characters of today's date as text. The stored DateO must read back
        ' in the same form, or the fetch runs again on every call.
        datej = Mid(Today, 1, 10)

        ch = ""
        chds = ""
        ' A zero in Cours means no rate was read for that slot, because only positive parsed
        ' values are stored below.
        For J = 0 To 6
            For s = 0 To 32
                Cours(J, s) = 0
            Next
        Next

        For i = 0 To 2
            For J = 0 To 32
                Cstock(i, J) = 0
            Next
        Next
        For i = 0 To 2
            For J = 0 To 68
                coursBis(i, J) = 0
            Next
        Next

        i = 1
        J = 1
        lc = ""
        ' ******************************    CREATION RECORDSET 
        ' ********************************************************************
        crd1 = 20
        crd2 = 40
        connect20()
        sql = "select * from CoursJ20 order by ordre"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dta1.Fill(dts1, "CoursJ20")
        dtt1 = dts1.Tables("CoursJ20")


        ' Only row 0 is checked, so that row's date stands for the whole table.
        xdate = dtt1.Rows(0)("DateO")
        trouve = True
        If (xdate <> datej) Then

            trouve = False
            bcp()


            ' selection des cours à partir du site banque centrale
            On Error Resume Next


            ' Errors are skipped from here on. A failed fetch or cell read leaves the affected
            ' rates at zero instead of stopping the routine.
            Dim excelApp As Excel.Application
            excelApp = CreateObject("Excel.Application")
            excelApp.Caption = "Mon fichier Excel"


            excelApp.Workbooks.Add()

            ' ----------  feuille1 cours16
            '   _____________
            excelApp.Worksheets(1).Name = "Feuil1"


            excelApp.Worksheets(2).Name = "Feuil2"
            ' The refresh is synchronous, so the cells are filled before the loops below read
            ' them. Row 1 holds the field names, so the data starts at row 2.
            With excelApp.Worksheets(1).QueryTables.Add(Connection:="URL;" & My.Settings.UrlBkamBillets, destination:=excelApp.Worksheets(1).Range("$A$1"))
                .Name = "http://www.bkam.ma/Marches/Principaux-indicateurs/Marche-des-changes/Cours-de-change/Cours-des-billets-de-banque-etrangers"
                ' Affiche les champs
                .FieldNames = True
                ' Affiche le numéro d'enregistrement
                .RowNumbers = False
                ' remplis les cellules 
                .FillAdjacentFormulas = False
                .PreserveFormatting = True
                .RefreshOnFileOpen = False
                .BackgroundQuery = True
                ' enregistre le mot de passe si le document ouvre la page web
                .SavePassword = False
                ' inclure les nouvelles données
                .SaveData = True
                ' ajuste la colone à la largeur (pas la feuille)
                .AdjustColumnWidth = True
                ' temps de rafraîchissent en minutes
                .RefreshPeriod = 0
                ' formate le texte contenu dans les balises "pre"
                .WebPreFormattedTextToColumns = True
                ' trate les delimiteurs consecutifs comme un seul 
                .WebConsecutiveDelimitersAsOne = True
                ' importe tout le bloc (IIRC) 
                .WebSingleBlockTextImport = False
                ' ajuste la desactivation de la conversion (les champs de forme 1-1 ou 1/1...)
                .WebDisableDateRecognition = False
                ' pas certain @ desactiver la nagivation automatoque
                .WebDisableRedirections = False
                ' commence l'import 
                .Refresh(BackgroundQuery:=False)
            End With

            ' Only A1 and A10 of this second copy are read, into chds.
            With excelApp.Worksheets(2).QueryTables.Add(Connection:="URL;" & My.Settings.UrlBkamBillets, destination:=excelApp.Worksheets(2).Range("$A$1"))
                .Name = "http://www.bkam.ma/Marches/Principaux-indicateurs/Marche-des-changes/Cours-de-change/Cours-des-billets-de-banque-etrangers"
                ' Affiche les champs
                .FieldNames = True
                ' Affiche le numéro d'enregistrement
                .RowNumbers = False
                ' remplis les cellules 
                .FillAdjacentFormulas = False
                .PreserveFormatting = True
                .RefreshOnFileOpen = False
                .BackgroundQuery = True
                ' enregistre le mot de passe si le document ouvre la page web
                .SavePassword = False
                ' inclure les nouvelles données
                .SaveData = True
                ' ajuste la colone à la largeur (pas la feuille)
                .AdjustColumnWidth = True
                ' temps de rafraîchissent en minutes
                .RefreshPeriod = 0
                ' formate le texte contenu dans les balises "pre"
                .WebPreFormattedTextToColumns = True
                ' trate les delimiteurs consecutifs comme un seul 
                .WebConsecutiveDelimitersAsOne = True
                ' importe tout le bloc (IIRC) 
                .WebSingleBlockTextImport = False
                ' ajuste la desactivation de la conversion (les champs de forme 1-1 ou 1/1...)
                .WebDisableDateRecognition = False
                ' pas certain @ desactiver la nagivation automatoque
                .WebDisableRedirections = False
                ' commence l'import 
                .Refresh(BackgroundQuery:=False)
            End With


            chds = excelApp.Worksheets(2).Range("A1").text
            chds = chds & "  " & excelApp.Worksheets(2).Range("A10").text


            Module1.K = 0
            Module1.l = 0
            ' Sheet rows 2 to 17 of column B become the buy rates Cours(0, 0..15), one per
            ' currency in page order.
            J = 2
            Do While J <= 17
                zz = ""
                aa = 0


                If J = 2 Then
                    lc = excelApp.Worksheets(1).Range(ch & J).text
                End If
                ch = "B"


                zz = excelApp.Worksheets(1).Range(ch & J).text


                ' Comma decimals become dots because Val reads only a dot. For example, "10,82"
                ' parses as 10.82.
                For nc = 1 To Len(zz)
                    If Mid(zz, nc, 1) = "," Then
                        aa = aa & "."
                    Else
                        aa = aa & Mid(zz, nc, 1)
                    End If
                Next
                lc = 0


                ' Text that is empty, unparsable or not positive leaves the rate at zero.
                If Val(aa) > 0 Then
                    Cours(0, J - 2) = Val(aa)
                End If

                J = J + 1

                ' passage à la ligne 
            Loop

            ' Column C holds the sell rates, which go into Cours(1, 0..15).
            J = 2
            Do While J <= 17
                zz = ""
                aa = 0


                If J = 2 Then
                    lc = excelApp.Worksheets(1).Range(ch & J).text
                End If
                ch = "C"


                zz = excelApp.Worksheets(1).Range(ch & J).text


                For nc = 1 To Len(zz)
                    If Mid(zz, nc, 1) = "," Then
                        aa = aa & "."
                    Else
                        aa = aa & Mid(zz, nc, 1)
                    End If
                Next
                lc = 0


                If Val(aa) > 0 Then
                    Cours(1, J - 2) = Val(aa)
                End If

                J = J + 1

                ' passage à la ligne 
            Loop

            ' Turning alerts off lets the unsaved workbook close without a prompt. Quit then ends
            ' the Excel process.
            excelApp.DisplayAlerts = False
            excelApp.ActiveWorkbook.Close()
            excelApp.Workbooks.Close()
            excelApp.Application.Quit()
            excelApp = Nothing

            ' Nothing is saved unless every rate was read, so the next call fetches again.
            For J = 0 To 15
                If Cours(0, J) <= 0 Or Cours(1, J) <= 0 Then
                    dts1.Clear()
                    cnx1.Close()
                    conn1 = Nothing
                    Exit Sub
                End If
            Next

            '' **************************** remodification de cours via banque centrale 
            ' *******************************************************************
            connect20()
            sql = "select * from CoursJ20 order by ordre"
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx1
            dta1.Fill(dts1, "CoursJ20")
            dtt1 = dts1.Tables("CoursJ20")

            ' ---------------------------------------------------------------
            Dim k, l As Integer
            k = 8
            i = 1
            J = 1

            l = 1
            k = 0
            Dim ordre As Integer = 0
            Dim ich As Integer = 0
            Dim jch As Integer = 0
            ' This writes 16 rows, matched by position to sheet rows 2 to 17. CoursJ20, ordered by
            ' ordre, must hold at least 16 rows in the site's currency order.
            Do While jch <= 15
                If dat = False Then
                    ' The previous buy rate is kept before being overwritten.
                    tab2d(0, jch) = dtt1.Rows(jch)("ABkm")
                    ordre = dtt1.Rows(jch)("Ordre")
                    dtt1.Rows(jch)("ABkm") = Cours(0, jch)

                    N = 0
                    p = 0


                    ' The mid rate less 2%. For example, buy 10.80 and sell 11.00 give N = 10.90
                    ' and p = 0.218, so CoursM is "10.6820".
                    N = (Cours(0, jch) + Cours(1, jch)) / 2
                    p = (0.02 * N)
                    dtt1.Rows(jch)("CoursM") = Format(N - p, "00.0000")
                    dtt1.Rows(jch)("VBkm") = Cours(1, jch)


                    ' The tabl2 column index runs one ahead of the row index.
                    dtt1.Rows(jch)("ABp") = tabl2(0, jch + 1)
                    dtt1.Rows(jch)("VBp") = tabl2(4, jch + 1)
                    dtt1.Rows(jch)("EUI") = Format(tab2d(0, jch) - Cours(0, jch), "00")
                    If ordre <> 6 And ordre <> 7 And ordre <> 8 Then
                        dtt1.Rows(jch)("EUI") = Format((tab2d(0, jch) * 10000) - (Cours(0, jch) * 10000), "0000")
                    Else
                        ' Rows with ordre 6, 7 or 8 are scaled down by 100. For example, a 0.0125
                        ' difference gives "0125", which becomes 1.25.
                        dtt1.Rows(jch)("EUI") = Format((tab2d(0, jch) * 10000) - (Cours(0, jch) * 10000), "0000") / 100
                    End If

                    ' Buy rate of the first row divided by that of the second. The euro and the
                    ' dollar must come first, in that order. For example, 10.80 / 9.90 gives
                    ' "01.0909". A zero dollar rate gives infinity, not an error.
                    dtt1.Rows(jch)("EurUsd") = Format(Cours(0, 0) / Cours(0, 1), "00.0000")
                    dtt1.Rows(jch)("DateO") = Today
                Else
                    ordre = dtt1.Rows(jch)("Ordre")
                    dtt1.Rows(jch)("ABkm") = coursBis(0, jch)

                    N = (Cours(0, jch) + Cours(1, jch)) / 2
                    p = (0.02 * N)
                    dtt1.Rows(jch)("CoursM") = Format(N - p, "00.0000")
                    dtt1.Rows(jch)("VBkm") = coursBis(1, 2 * jch)

                    dtt1.Rows(jch)("ABp") = tabl2(0, jch)
                    dtt1.Rows(jch)("VBp") = tabl2(4, jch)
                    If ordre <> 6 And ordre <> 7 And ordre <> 8 Then
                        dtt1.Rows(jch)("EUI") = Format((Cstock(0, jch + 1) * 10000) - (Cstock(1, jch + 1) * 10000), "0000") / 100
                    Else
                        dtt1.Rows(jch)("EUI") = Format((Cstock(0, jch + 1) * 100) - (Cstock(1, jch + 1) * 100), "0000")
                    End If
                    dtt1.Rows(jch)("EurUsd") = Cours(0, 0) / Cours(0, 2)
                    dtt1.Rows(jch)("DateO") = Today
                    k = k + 2
                End If

                jch = jch + 1
                ' passage à la ligne 
            Loop
            ' fin des etats des cours 
            ' !! nouveau changement des cours etrangers de la banque centrales 
            '' **********************************************************************
            'transfert des cours vers la base de  donnees 
            sql = "select * from CoursJ20 order by ordre"
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx1
            dta1.Fill(dts1, "CoursJ20")
            dtt1 = dts1.Tables("CoursJ20")

            ' The command builder derives UPDATE statements from the select, which needs a primary
            ' key on CoursJ20.
            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "CoursJ20")
            dts1.Clear()

            ' These run only when the day's rates were just fetched and saved.
            Cours2()
            EnvoiFtpB()

        Else
            ' Today's rates are already stored, so nothing is fetched.
            dts1.Clear()
            cnx1.Close()
            conn1 = Nothing
        End If

    End Sub

End Class
