' Pulls banknote exchange rates from two web pages into in-memory tables and handles shutdown with
' a daily database backup. coursMrk and bcp each start an Excel instance, load the page into the
' first sheet through a web query, read the rate grid cell by cell into tabl1 or tabl2, and then
' close Excel. conExc and deconExc open and close the shared cnx1 OLE DB connection to a workbook
' beside the executable, so deconExc must follow conExc. Quitter releases resources, copies the
' database into the Sauv folder at most once per day, and ends the process.
Imports System.Runtime.InteropServices
Imports System.Windows.Forms.DataVisualization.Charting
Imports Excel = Microsoft.Office.Interop.Excel
Partial Module Module1
    ''' <summary>
    ''' Shared by conExc and deconExc; it is Nothing until conExc runs and again after deconExc.
    ''' </summary>
    Public cnx1 As OleDb.OleDbConnection
    ''' <summary>
    ''' Excel instance used by bcp and Quitter; coursMrk declares its own local xls, which hides
    ''' this one.
    ''' </summary>
    Public xls As Microsoft.Office.Interop.Excel.Application
    Public conn1 As String
    Public Source, destination As String
    ''' <summary>
    ''' q is the character index in the comma-replacing loops of both import methods, so each of
    ''' them overwrites it.
    ''' </summary>
    Public I, q As Integer
    Public chemin
    Public passG As Boolean
    ''' <summary>
    ''' Filled by coursMrk: the first index 0 to 7 is sheet column B to I, and the second index 1 to
    ''' 16 is rows 3 to 18; second index 0 and first indices 8 to 15 are not written here.
    ''' </summary>
    Public tabl1(15, 16) As Object
    ''' <summary>
    ''' Filled by bcp: the first index 0 to 7 is column B to I, and the second index 0 to 16 is rows
    ''' 2 to 18; first index 8 is not written here.
    ''' </summary>
    Public tabl2(8, 16) As Object
    ''' <summary>
    ''' Day stamp built in Quitter for the backup file name.
    ''' </summary>
    Public jour1
    Public Sub Quitter()

        Dim PrsRunning() As Process
        Dim Prs As Process
        Dim PrsId As Integer
        Dim Entree As String
        Dim re As String
        re = ""
        Dim Sortie As String
        ' Every error from here on is skipped, but a backup that could not be made is reported.
        On Error Resume Next
        deconnect()
        fermexcel()
        Sortie = ""
        Dim Quelfich As String
        Quelfich = ""
        Dim jour As Date
        PrsRunning = Diagnostics.Process.GetProcessesByName("Lornefen")
        PrsId = 0
        'Enregistrement sauvegardes
        Quelfich = ""
        ' Cuts day, month and year out of the date text, which assumes a dd/mm/yyyy short-date
        ' format, so the backup is named like ChangeG-dd-mm-yyyy.mdb.
        jour1 = Mid(Today, 1, 2) & "-" & Mid(Today, 4, 2) & "-" & Mid(Today, 7, 4)
        trouve = False
        Quelfich = Application.StartupPath & "\Sauv"
        ' Dir returns an empty string when the folder does not exist, so the folder is created
        ' before the copy.
        Entree = Dir(Quelfich, vbDirectory)
        If Entree = "" Then
            MkDir(Quelfich)
        End If
        ' The copy is made only when today's backup is absent, so quitting several times a day
        ' keeps the first copy.
        Entree = Dir(Application.StartupPath & "\Sauv\ChangeG-" & jour1 & ".mdb", vbNormal)
        If Entree = "" Then
            passG = False
            FMenu.Hide()
            ' Clearing Err first makes the check after FileCopy reflect only the copy, not an
            ' earlier skipped error.
            Err.Clear()
            FileCopy(Application.StartupPath & "\ChangeG.mdb", Application.StartupPath & "\Sauv\ChangeG-" & jour1 & ".mdb")
            If Err.Number <> 0 Then MsgBox("Sauvegarde impossible : " & Err.Description, MsgBoxStyle.Exclamation)
        End If
        End

        Dim p As Process
        For Each p In PrsRunning
            PrsId = PrsId + 1
        Next
        If PrsId > 1 Then p.Kill()

        PrsId = 0
        Dim co As Integer
        co = 0
        Dim PrsRun() As Process
        PrsRun = Diagnostics.Process.GetProcessesByName("EXCEL.EXE")
        Dim Pl As Process
        For Each Pl In PrsRun
            co = co - Pl.Id
        Next
        xls.ActiveWorkbook.Close()
        xls.Workbooks.Close()
        xls = Nothing

        xls.Application.Quit()
        xls.Quit()

    End Sub
    Public Sub conExc()
        chemin = Application.StartupPath & "\CoursJ.xls"
        ' The ACE provider with Excel 12.0 properties lets the workbook be queried like a database
        ' through cnx1.
        conn1 = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & chemin & "; Extended Properties=Excel 12.0;"
        cnx1 = New OleDb.OleDbConnection()
        cnx1.ConnectionString = conn1
        cnx1.Open()
    End Sub
    Public Sub deconExc()
        conn1 = Nothing
        ' Fails if conExc was not called first, because cnx1 is then Nothing and this method has
        ' no error handler.
        cnx1.Close()
        cnx1 = Nothing
    End Sub
    Public Sub coursMrk()

        xdate = Mid(Today, 1, 12)
        Dim i As Integer
        i = 0
        Dim n As Integer
        Dim xls As Microsoft.Office.Interop.Excel.Application
        Dim l As Integer
        Dim c, M As String
        Dim t As String
        t = ""
        M = ""
        c = ""
        ' Rebuilds the date text in t with dashes instead of slashes and in M without separators;
        ' the last two digits of the year are then appended to t to form the page address suffix.
        For l = 1 To Len(xdate) Step 1
            c = Mid(xdate, l, 1)
            If c = "/" Then
                c = "-"
            Else
                M += c
            End If
            t += c
        Next l
        t += Mid(Year(Today), 3, 2)
        '    traitement Excel
        xls = CreateObject("Excel.Application")
        xls.Caption = "Mon fichier Excel"
        xls.Workbooks.add()
        xls.Worksheets(1).Name = "Feuil1"
        xls.Worksheets(2).Name = "Feuil2"

        ' The web query writes the page's tables into the first sheet starting at A1, which is
        ' where the reading loop below looks for them.
        With xls.Worksheets(1).QueryTables

            Dim objTemp As Object

            objTemp = .Add(Connection:="URL;https://www.magchange.ma/cours-des-billets-de-banque-etrangers-du-" & t, destination:=xls.Worksheets(1).Range("$A$1"))

            objTemp.Name = "https://www.magchange.ma/cours-des-billets-de-banque-etrangers-du-" & t
            objTemp.FieldNames = True

            With objTemp

                .RowNumbers = False

                .FillAdjacentFormulas = False

                .PreserveFormatting = True

                .RefreshOnFileOpen = False

                .BackgroundQuery = True

                .SavePassword = False

                .SaveData = True

                .AdjustColumnWidth = True

                .RefreshPeriod = 0

                .WebPreFormattedTextToColumns = True

                .WebConsecutiveDelimitersAsOne = True

                .WebSingleBlockTextImport = False

                .WebDisableDateRecognition = False

                .WebDisableRedirections = False

                ' Passing BackgroundQuery False here makes Refresh wait until the page is loaded,
                ' overriding the property set above, so the cells are filled before they are read.
                .Refresh(BackgroundQuery:=False)

            End With
        End With
        Dim h1 As String
        h1 = ""
        n = 1
        Dim Col As Integer
        Col = 1
        ' colonne
        For n = 1 To 8 Step 1
            If n = 1 Then
                h1 = "B"
            End If
            If n = 2 Then
                h1 = "C"
            End If
            If n = 3 Then
                h1 = "D"
            End If
            If n = 4 Then
                h1 = "E"
            End If
            If n = 5 Then
                h1 = "F"
            End If
            If n = 6 Then
                h1 = "G"
            End If
            If n = 7 Then
                h1 = "H"
            End If
            If n = 8 Then
                h1 = "I"
            End If
            For Col = 3 To 18
                aa = ""
                zz = xls.Worksheets(1).Range(h1 & Col).text
                For q = 1 To Len(zz) Step 1
                    ' Val only accepts a period as the decimal separator, so commas are swapped
                    ' first: the text 10,52 becomes 10.52 and then the number 10.52, while text
                    ' without digits yields 0.
                    If Mid(zz, q, 1) = "," Then

                        aa = aa & "."
                    Else
                        aa = aa & Mid(zz, q, 1)
                    End If

                Next q
                tabl1(n - 1, Col - 2) = Val(aa)

            Next Col
        Next n
        ' With alerts off, Excel does not ask to save the new workbook when it closes.
        xls.DisplayAlerts = False
        xls.ActiveWorkbook.Close()
        xls.Workbooks.Close()
        xls.Quit()
        xls = Nothing
        ' Shows tabl1 at second index 1, that is row 3 of each column, for all sixteen first
        ' indices; entries 8 to 15 were not filled here.
        For n = 0 To 15 Step 1
            MsgBox(tabl1(n, 1))
        Next n

    End Sub
    Public Sub bcp()
        ' Errors are skipped, so a query that loads nothing leaves the cells empty, and Val then
        ' stores 0 in tabl2.
        On Error Resume Next
        Dim c As Integer
        Dim Col As Integer
        Dim h, h1 As String
        'traitement Excel
        xls = CreateObject("Excel.Application")
        xls.Caption = "Mon fichier Excel"
        xls.Workbooks.add()
        xls.Worksheets(1).Name = "Feuil1"
        xls.Worksheets(2).Name = "Feuil2"

        With xls.Worksheets(1).QueryTables

            Dim objTemp As Object

            ' The address comes from the UrlBcp application setting, so it can change without
            ' rebuilding the program.
            objTemp = .Add(Connection:="URL;" & My.Settings.UrlBcp, destination:=xls.Worksheets(1).Range("$A$1"))

            objTemp.Name = "https://bpnet.gbp.ma/Public/FinaServices/ExchangeRate"
            objTemp.FieldNames = True

            With objTemp

                .RowNumbers = False

                .FillAdjacentFormulas = False

                .PreserveFormatting = True

                .RefreshOnFileOpen = False

                .BackgroundQuery = True

                .SavePassword = False

                .SaveData = True

                .AdjustColumnWidth = True

                .RefreshPeriod = 0

                .WebPreFormattedTextToColumns = True

                .WebConsecutiveDelimitersAsOne = True

                .WebSingleBlockTextImport = False

                .WebDisableDateRecognition = False

                .WebDisableRedirections = False

                .Refresh(BackgroundQuery:=False)

            End With
        End With

        h1 = ""
        c = 1
        Col = 1
        ' colonne
        For c = 1 To 8 Step 1
            If c = 1 Then
                h1 = "B"
            End If
            If c = 2 Then
                h1 = "C"
            End If
            If c = 3 Then
                h1 = "D"
            End If
            If c = 4 Then
                h1 = "E"
            End If
            If c = 5 Then
                h1 = "F"
            End If
            If c = 6 Then
                h1 = "G"
            End If
            If c = 7 Then
                h1 = "H"
            End If
            If c = 8 Then
                h1 = "I"
            End If
            ' Starts at row 2, one row earlier than coursMrk, so tabl2 uses second index 0 for row
            ' 2.
            For Col = 2 To 18
                aa = ""
                zz = xls.Worksheets(1).Range(h1 & Col).text
                For q = 1 To Len(zz) Step 1
                    If Mid(zz, q, 1) = "," Then

                        aa = aa & "."
                    Else
                        aa = aa & Mid(zz, q, 1)
                    End If

                Next q
                tabl2(c - 1, Col - 2) = Val(aa)

            Next Col
        Next c

        ' As in coursMrk, alerts are turned off so that closing does not prompt to save.
        xls.DisplayAlerts = False
        xls.ActiveWorkbook.Close()
        xls.Workbooks.Close()
        xls.Application.Quit()
        xls = Nothing
    End Sub

End Module
