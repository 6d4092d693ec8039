' Pulls currency values from xe.com pages by driving an Excel instance through COM. Each routine
' starts Excel, adds a workbook, attaches a web query at A2 of the first sheet and refreshes it
' synchronously. It then reads fixed cells and closes Excel without prompts. Cell text is copied
' one character at a time, with each comma turned into a period. investXE fills the three FXE text
' boxes from three rows, and XElive fills the tablXE grid.
Partial Module Module1

    Public Sub investXE()

        Dim A As String

        xls = CreateObject("Excel.Application")
        xls.Caption = "Mon fichier Excel"
        xls.Workbooks.Add()
        xls.Worksheets(1).Name = "Feuil1"
        xls.Worksheets(2).Name = "Feuil2"

        ' The downloaded page is written starting at A2, so the cell addresses read later count
        ' from that anchor.
        With xls.Worksheets(1).QueryTables.Add(Connection:="URL;" + "https://www.xe.com/currencytables/", destination:=xls.Worksheets(1).Range("$A$2"))
            .Name = "https://www.investing.com/currencies/exchange-rates-table"
            .FieldNames = True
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
            ' Refreshing with BackgroundQuery set to False waits until the page has loaded; the
            ' cell reads below need the data to be in the sheet already.
            .Refresh(BackgroundQuery:=False)
        End With

        A = ""
        aa = ""

        ' Each of the three blocks turns decimal commas into periods, so text such as 1,0842
        ' becomes 1.0842; aa is cleared before the next cell is read.
        zz = xls.Worksheets(1).Range("A432").text
        For q = 1 To Len(zz) Step 1
            If Mid(zz, q, 1) = "," Then
                aa = aa & "."
            Else
                aa = aa & Mid(zz, q, 1)
            End If
        Next q
        FXE.TextBox1.Text = aa
        aa = ""

        zz = xls.Worksheets(1).Range("A433").text
        For q = 1 To Len(zz) Step 1
            If Mid(zz, q, 1) = "," Then
                aa = aa & "."
            Else
                aa = aa & Mid(zz, q, 1)
            End If
        Next q
        FXE.TextBox2.Text = aa
        aa = ""

        zz = xls.Worksheets(1).Range("A434").text
        For q = 1 To Len(zz) Step 1
            If Mid(zz, q, 1) = "," Then
                aa = aa & "."

            Else
                aa = aa & Mid(zz, q, 1)
            End If
        Next q

        FXE.TextBox3.Text = aa


        ' The message shows the raw cell text, before the commas are replaced.
        MsgBox(xls.Worksheets(1).Range("A432").text & "  " & xls.Worksheets(1).Range("A433").text & "  " & xls.Worksheets(1).Range("A434").text)

        ' Turning alerts off lets the unsaved workbook close without a save prompt.
        xls.DisplayAlerts = False
        xls.Workbooks.Close()
        xls.Application.Quit()
        xls = Nothing


    End Sub

    Public Sub XElive()

        Dim xls As Microsoft.Office.Interop.Excel.Application

        Dim A1 As String
        Dim x As Integer
        Dim y As Integer

        xls = CreateObject("Excel.Application")
        xls.Caption = "Mon fichier Excel"
        xls.Workbooks.Add()

        xls.Worksheets(1).Name = "Feuil1"
        xls.Worksheets(2).Name = "Feuil2"

        With xls.Worksheets(1).QueryTables.Add(Connection:="URL;" + "https://www.xe.com/currency/eur-euro", destination:=xls.Worksheets(1).Range("$A$2"))
            .Name = "https://www.xe.com/currency/eur-euro"
            .FieldNames = True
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

        A1 = ""
        x = 1
        y = 1
        ' x picks the column letter and the first tablXE index, and y runs over rows 3 to 18
        ' shifted down by 3. For example, x = 2 and y = 5 read C5 into tablXE(2, 2), which fills a
        ' 9 by 16 grid.
        For x = 0 To 8
            If x = 0 Then A1 = "A"
            If x = 1 Then A1 = "B"
            If x = 2 Then A1 = "C"
            If x = 3 Then A1 = "D"
            If x = 4 Then A1 = "E"
            If x = 5 Then A1 = "F"
            If x = 6 Then A1 = "G"
            If x = 7 Then A1 = "H"
            If x = 8 Then A1 = "I"

            For y = 3 To 18
                ' aa is cleared for each cell so that every table entry holds only that cell's
                ' converted text.
                aa = ""
                zz = xls.Worksheets(1).Range(A1 & y).text

                For q = 1 To Len(zz) Step 1
                    If Mid(zz, q, 1) = "," Then
                        aa = aa & "."
                    Else
                        aa = aa & Mid(zz, q, 1)
                    End If
                Next q

                tablXE(x, y - 3) = aa

            Next y

        Next x


        ' With alerts off, the closes below do not stop on a save prompt for the new workbook.
        xls.DisplayAlerts = False
        xls.ActiveWorkbook.Close()
        xls.Workbooks.Close()
        xls.Quit()
        xls = Nothing

    End Sub


End Module
