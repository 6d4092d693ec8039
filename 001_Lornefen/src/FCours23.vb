' Reads currency rates through Excel COM automation and shows them in message boxes. ACTD opens
' CoursCharq.xlsx from the executable's folder and reads cell A21 of four rate sheets into
' COUREUR, COURUSD, COURGBP and COURCHF. ouvreE instead imports a web page into a new workbook
' with a query table, then shows that sheet's A21. Button1 runs ouvreE, and WebBrowser1 copies
' each loaded page's source into TextBox1.
Imports Excel = Microsoft.Office.Interop.Excel

Public Class FCours23

  Public Sub ACTD()
    Dim appExcel As Excel.Application
    Dim MWS As Excel.Worksheet
    Dim MWSU As Excel.Worksheet
    Dim MWSG As Excel.Worksheet
    Dim MWSC As Excel.Worksheet
    Dim f As String
    Dim fU As String
    Dim fG As String
    Dim fC As String
    appExcel = CreateObject("Excel.Application")
    appExcel.Visible = False
    ' From here any failing call is skipped and the next line runs. For example, if the workbook
    ' is missing, each Mid call fails, strE stays "" and COUREUR becomes Val("") = 0. The resets
    ' below are what make that 0 appear.
    On Error Resume Next
    appExcel.Quit()
    appExcel = New Excel.Application
    appExcel.Visible = False

    Dim D As String
    Dim EUROarabic As String
    D = "URL;https://www.asharqbusiness.com/stocks/security/EURMAD:CUR/"
    EUROarabic = "اليورو-مقابل-الدرهم-المغربي/"
    D = D + EUROarabic
    ' The workbook must sit beside the executable, and each of the four sheets must exist, or its
    ' rate stays 0.
    appExcel.Workbooks.Open(Application.StartupPath + "\CoursCharq.xlsx")

    MWS = appExcel.ActiveWorkbook.Worksheets("EURMAD")
    MWS.ResetAllPageBreaks()

    MWSU = appExcel.ActiveWorkbook.Worksheets("USDMAD")
    MWSG = appExcel.ActiveWorkbook.Worksheets("GBPMAD")
    MWSC = appExcel.ActiveWorkbook.Worksheets("CHFMAD")

    COUREUR = 0
    COURUSD = 0
    COURGBP = 0
    COURCHF = 0

    f = ""
    fU = ""
    fG = ""
    fC = ""

    Dim strE As String
    Dim strU As String
    Dim strG As String
    Dim strC As String


    strE = ""
    strU = ""
    strG = ""
    strC = ""

    MWS.Range("A21").Select()
    f = MWS.Range("A21").Text
    ' Only the first 8 characters are kept. Val reads digits and a period until the first other
    ' character, so "10.8523 MAD" gives 10.8523, while "10,85" gives 10.
    strE = Mid(MWS.Range("A21").Text, 1, 8)
    COUREUR = Val(strE)

    MWSU.Range("A21").Select()
    fU = MWSU.Range("A21").Text
    strU = Mid(MWSU.Range("A21").Text, 1, 8)
    COURUSD = Val(strU)


    MWSG.Range("A21").Select()
    fG = MWSG.Range("A21").Text
    strG = Mid(MWSG.Range("A21").Text, 1, 8)
    COURGBP = Val(strG)

    MWSC.Range("A21").Select()
    fC = MWSC.Range("A21").Text
    strC = Mid(MWSC.Range("A21").Text, 1, 8)
    COURCHF = Val(strC)

    ' All four rates appear on one line, two spaces apart, in the order EUR, USD, GBP, CHF.
    MsgBox(COUREUR & "  " & COURUSD & "  " & COURGBP & "  " & COURCHF)

    ' Passing False closes without saving, so the file on disk stays as it was.
    appExcel.ActiveWorkbook.Close(False)
    appExcel.Quit()


  End Sub
  Public Sub ouvreE()

    Dim D As String
    Dim EUROarabic As String
    Dim f As Object
    Dim str As String

    Dim xlApp As New Excel.Application
    xlApp.Visible = False
    ' With alerts off, Excel shows no prompts, such as a save question on close, that could block
    ' this hidden instance.
    xlApp.DisplayAlerts = False
    Dim wb As New Excel.Application
    Try
    xlApp.Workbooks.Add()
    D = "URL;https://www.asharqbusiness.com/stocks/security/EURMAD:CUR/"
    EUROarabic = "اليورو-مقابل-الدرهم-المغربي/"
    D = D + EUROarabic
    ' The "URL;" prefix makes this a web query, and its imported rows begin at A1 of the new
    ' workbook's first sheet.
    With xlApp.Worksheets(1).QueryTables.Add( _
            Connection:="URL;https://www.asharqbusiness.com/stocks/security/EURMAD:CUR/" + EUROarabic, _
            destination:=xlApp.Worksheets(1).Range("$A$1"))

        .Name = D
        xlApp.Visible = False

        .FieldNames = True         ' use column names as column header
        .RowNumbers = False
        .FillAdjacentFormulas = False
        .PreserveFormatting = True
        .RefreshOnFileOpen = True
        .BackgroundQuery = True
        .SavePassword = False
        .SaveData = True
        .AdjustColumnWidth = True
        .RefreshPeriod = 0 ' = off
        .WebPreFormattedTextToColumns = True
        .WebConsecutiveDelimitersAsOne = True
        .WebSingleBlockTextImport = False
        .WebDisableDateRecognition = False
        .WebDisableRedirections = False
        ' A foreground refresh blocks until the page is imported, so A21 read below holds
        ' downloaded data. The BackgroundQuery property only governs later refreshes.
        .Refresh(BackgroundQuery:=False)


    End With


    str = ""
    ' This reads the same cell ACTD takes its rates from, as displayed text.
    f = xlApp.Worksheets(1).Range("$A21").text
    xlApp.Workbooks.Close()
    Finally
      ' Finally runs even when the query throws, so both Excel instances are quit. The exception
      ' then propagates and the MsgBox below is not reached.
      xlApp.Quit()
      wb.Quit()
    End Try
    xlApp = Nothing

    MsgBox(f)
  End Sub

  Private Sub FCours23_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
    Exit Sub
    Dim appExcel As Object
    Dim MWS As Excel.Worksheet
    Dim fU As Object
    appExcel = CreateObject("Excel.Application")
    appExcel.Visible = False
    On Error Resume Next

    appExcel = CreateObject("Excel.Application")
    appExcel.Visible = False




    appExcel.Workbooks.Open(Application.StartupPath + "\CoursCharq.xlsx")
    MWS = appExcel.ActiveWorkbook.Worksheets("Feuil1")

    fU = ""
    MWS.Range("A21").Select()
    fU = MWS.Range("A21").Text
    Dim str As String
    str = Mid(MWS.Range("A21").Text, 1, 8)


    MsgBox(str + "  " + fU)
    appExcel.close()
    appExcel.exit()


    Return


    Dim D As String
    Dim EUROarabic As String
    EUROarabic = "يورو-مقابل-الدرهم-المغربي/"
    D = "URL;https://www.asharqbusiness.com/stocks/security/EURMAD:CUR/"
    EUROarabic = "اليورو-مقابل-الدرهم-المغربي/"
    D = D + EUROarabic
    With appExcel.Worksheets(1).QueryTables.Add( _
        Connection:=D, _
        destination:=appExcel.Worksheets(1).Range("$A$1"))
      .Name = D
      .FieldNames = True         ' use column names as column header
      .RowNumbers = False
      .FillAdjacentFormulas = False
      .PreserveFormatting = True
      .RefreshOnFileOpen = True
      .BackgroundQuery = True
      .SavePassword = False
      .SaveData = True
      .AdjustColumnWidth = True
      .RefreshPeriod = 0 ' = off
      .WebPreFormattedTextToColumns = True
      .WebConsecutiveDelimitersAsOne = True
      .WebSingleBlockTextImport = False
      .WebDisableDateRecognition = False
      .WebDisableRedirections = False
      .Refresh(BackgroundQuery:=False)

    End With
    Dim i As Int32
    Dim s As String
    s = ""
    For i = 1 To 21
      s = s + " " + appExcel.Worksheets(1).Range("$A$" & i).Text
    Next i
  End Sub

  Private Sub FCours23_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


  End Sub

  Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

  End Sub

  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    ' Each click starts a new hidden Excel instance, which ouvreE quits before returning.
    ouvreE()
  End Sub

  Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
    ' Once a page finishes loading, its full HTML source is placed in the text box as one string.
    TextBox1.Text = WebBrowser1.DocumentText.ToCharArray
  End Sub

 
End Class
