' Reads four exchange rates, for the sheets named EURMAD, USDMAD, GBPMAD and CHFMAD, out of Excel
' workbooks through Office Interop and shows them in the form's four text boxes. importerD opens a
' macro-enabled workbook from the startup folder, runs one macro per currency sheet, and keeps the
' first eight characters of cell A21 on each sheet. ACTD reads the same cell from a plain workbook
' without running any macro and converts the text with Val. ACTD1 imports a web page into a query
' table and only shows one cell in a message box. importerD and ACTD share the rate fields COUREUR
' to COURCHF and the worksheet fields sheetXls1 and sheetXls2, so whichever of them runs last
' decides what the text boxes show.
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class FAchat
    Inherits System.Windows.Forms.Form

    Sub importerD()
        ' All four rates are zeroed before Excel is touched, so if a later Interop call throws,
        ' the fields already reset hold zero rather than the previous rates.
        COUREUR = 0
        COURUSD = 0
        COURGBP = 0
        COURCHF = 0
        Dim App As Excel.Application
        Dim sF1, sF2, sF3, sF4 As String
        Dim SSS1 As String = ""
        Dim SSS2 As String = ""
        Dim SSS3 As String = ""
        Dim SSS4 As String = ""
        sF1 = ""
        sF2 = ""
        sF3 = ""
        sF4 = ""
        Dim oURL As String = "https://www.asharqbusiness.com/stocks/security/EURMAD:CUR/"
        Dim oURL2 As String = "https://www.asharqbusiness.com/stocks/security/EURMAD:CUR/%D8%A7%D9%84%D9%8A%D9%88%D8%B1%D9%88-%D9%85%D9%82%D8%A7%D8%A8%D9%84-%D8%A7%D9%84%D8%AF%D8%B1%D9%87%D9%85-%D8%A7%D9%84%D9%85%D8%BA%D8%B1%D8%A8%D9%8A"
        Dim fone23 As String = "اليورو-مقابل-الدرهم-المغربي/"
        oURL = oURL & fone23
        Dim sheetXls3, sheetXls4 As Excel.Worksheet
        Dim App1 As Excel.Application
        App = New Excel.Application
        App.Visible = False
        App1 = New Excel.Application
        With App
            .Workbooks.Open(Application.StartupPath & "\" & "CoursCharq23EUR.xlsm")
        End With
        sF1 = 0
        sF2 = 0
        sF3 = 0
        sF4 = 0
        ' Macro1 runs both before and after EURMAD is selected, and each other sheet is selected
        ' before its own macro runs, so that sheet is the active one when its macro starts.
        App.Run("CoursCharq23EUR.xlsm!Macro1")
        sheetXls1 = App.ActiveWorkbook.Worksheets("EURMAD")
        sheetXls1.Select()
        App.Run("CoursCharq23EUR.xlsm!Macro1")
        sheetXls1.Range("A21").Select()
        SSS1 = sheetXls1.Range("A21").Text
        ' Mid from position 1 with length 8 keeps at most eight characters of the displayed text,
        ' so "10.87654321" becomes "10.87654", and a shorter text is kept whole.
        sF1 = Mid(sheetXls1.Range("A21").Text, 1, 8)
        sheetXls2 = App.ActiveWorkbook.Worksheets("USDMAD")
        sheetXls2.Select()
        App.Run("CoursCharq23EUR.xlsm!Macro2")
        sheetXls2.Range("A21").Select()
        SSS2 = sheetXls2.Range("A21").Text
        sF2 = Mid(sheetXls2.Range("A21").Text, 1, 8)
        sheetXls3 = App.ActiveWorkbook.Worksheets("GBPMAD")
        sheetXls3.Select()
        App.Run("CoursCharq23EUR.xlsm!Macro3")
        sheetXls3.Range("A21").Select()
        SSS3 = sheetXls3.Range("A21").Text
        sF3 = Mid(sheetXls3.Range("A21").Text, 1, 8)
        sheetXls4 = App.ActiveWorkbook.Worksheets("CHFMAD")
        sheetXls4.Select()
        App.Run("CoursCharq23EUR.xlsm!Macro4")
        sheetXls4.Range("A21").Select()
        SSS4 = sheetXls4.Range("A21").Text
        sF4 = Mid(sheetXls4.Range("A21").Text, 1, 8)
        ' The truncated text goes straight into the rate fields, whereas ACTD passes it through
        ' Val first.
        COUREUR = sF1
        COURUSD = sF2
        COURGBP = sF3
        COURCHF = sF4

        TextEUR.Text = COUREUR
        TextUSD.Text = COURUSD
        TextGBP.Text = COURGBP
        TextCHF.Text = COURCHF
        ' This closes the workbooks and drops the reference to the instance.
        App.Workbooks.Close()
        App = Nothing
    End Sub

    Sub ACTD1()
        Dim App As Excel.Application
        Dim sF0, url123 As String
        Dim sheetXls123 As Excel.Worksheet
        Dim App1 As Excel.Application
        Dim sF1 As String

        App = New Excel.Application
        App.Visible = False
        App.Workbooks.Add()
        url123 = "URL;" & "https://www.asharqbusiness.com/stocks/security/EURMAD:CUR/"
        sF0 = "اليورو-مقابل-الدرهم-المغربي/"
        url123 = url123 & sF0
        App.Visible = False
        App.Workbooks.Open(Application.StartupPath & "\" & "Achatvente.xlsx")
        sheetXls123 = App.ActiveWorkbook.Worksheets("Achat")
        App = CreateObject("Excel.Application")
        App1 = New Excel.Application
        App.Visible = False
        App = New Excel.Application
        App.Visible = False
        url123 = "https://fr.investing.com/currencies/eur-mad"
        App.Visible = True
        ' The query table is filled from A1 of the first worksheet of the instance created on the
        ' previous lines.
        With App.Worksheets(1).QueryTables.Add(Connection:="URL;https://fr.investing.com/currencies/eur-mad", Destination:=App.Worksheets(1).Range("$A$1"))
            .Name = "Cours"
            .FieldNames = True
            .RowNumbers = False
            .FillAdjacentFormulas = False
            .PreserveFormatting = True
            .RefreshOnFileOpen = True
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
            ' With BackgroundQuery set to False the refresh blocks until the import ends, so the
            ' cell read below already holds downloaded data.
            .Refresh(BackgroundQuery:=False)
        End With

        sF1 = ""

        ' This value is only shown to the user and is not written to any rate field or text box.
        sF1 = App.Worksheets(1).Range("$A$" & 353).text
        MsgBox(sF1)

    End Sub
    Sub ACTD()
        Dim App As Excel.Application
        Dim sF1, sF2, sF3, sF4, SSS1, SSS2, SSS3, SSS4, fone As String
        App = New Excel.Application
        App.Visible = False
        App.Workbooks.Add()
        fone = "URL;" & "https://www.asharqbusiness.com/stocks/security/EURMAD:CUR/"
        Dim fone23 As String = "اليورو-مقابل-الدرهم-المغربي/"
        fone = fone & fone23
        App.Workbooks.Open(Application.StartupPath & "\" & "CoursCharq.xlsx")
        ' Workbooks.Close shuts every open workbook in this instance, including the blank one from
        ' Workbooks.Add, so after the reopen CoursCharq.xlsx is the workbook that ActiveWorkbook
        ' returns.
        App.Workbooks.Close()
        App.Workbooks.Open(Application.StartupPath & "\" & "CoursCharq.xlsx")
        sheetXls1 = App.ActiveWorkbook.Worksheets("EURMAD")
        sheetXls2 = App.ActiveWorkbook.Worksheets("USDMAD")
        Dim sheetXls3, sheetXls4 As Excel.Worksheet
        sheetXls3 = App.ActiveWorkbook.Worksheets("GBPMAD")
        sheetXls4 = App.ActiveWorkbook.Worksheets("CHFMAD")
        COUREUR = 0
        COURUSD = 0
        COURGBP = 0
        COURCHF = 0
        sF1 = ""
        sF2 = ""
        sF3 = ""
        sF4 = ""
        SSS1 = ""
        SSS2 = ""
        SSS3 = ""
        SSS4 = ""
        sheetXls1.Range("A21").Select()
        sF1 = sheetXls1.Range("A21").Text
        SSS1 = Mid(sheetXls1.Range("A21").Text, 1, 8)
        ' Val reads the leading number with a period as decimal separator whatever the culture:
        ' "10.87654" gives 10.87654, "10,87" gives 10, and text that does not start with a digit
        ' gives 0.
        COUREUR = Val(SSS1)
        sheetXls2.Select()
        sheetXls2.Range("A21").Select()
        sF2 = sheetXls2.Range("A21").Text
        SSS2 = Mid(sheetXls2.Range("A21").Text, 1, 8)
        COURUSD = Val(SSS2)
        sheetXls3.Select()
        sheetXls3.Range("A21").Select()
        sF3 = sheetXls3.Range("A21").Text
        SSS3 = Mid(sheetXls3.Range("A21").Text, 1, 8)
        COURGBP = Val(SSS3)
        sheetXls4.Select()
        sheetXls4.Range("A21").Select()
        sF4 = sheetXls4.Range("A21").Text
        SSS4 = Mid(sheetXls4.Range("A21").Text, 1, 8)
        COURCHF = Val(SSS4)
        TextEUR.Text = COUREUR
        TextUSD.Text = COURUSD
        TextGBP.Text = COURGBP
        TextCHF.Text = COURCHF
        App.Workbooks.Close()
    End Sub
End Class
