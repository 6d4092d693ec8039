Imports Microsoft.Office.Interop
Partial Module Module1
    Public zz As Object
    Public tablXE(8, 16) As Object
    Public aa As Object
    Public Sub invest()
        ' Errors in any step are ignored and execution moves to the next line; an error in the
        ' query or the reads is raised once Excel is closed.
        On Error Resume Next
        Dim k, j As Integer
        Dim ch As String
        xls = CreateObject("Excel.Application")
        xls.Caption = "Mon fichier Excel" 'Titre de la fenetre Excel
        xls.Workbooks.Add()
        xls.worksheets(1).Name = "Feuil1"
        xls.worksheets(2).Name = "Feuil2"
        'Requete
        Err.Clear()
        With xls.Worksheets(1).QueryTables.Add(Connection:="URL;https://www.xe.com/currencytables/", destination:=xls.Worksheets(1).Range("$A$2"))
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
            ' With BackgroundQuery False, the call waits until the page is loaded, so the reads
            ' below see imported data rather than an empty sheet.
            .Refresh(BackgroundQuery:=False)
        End With
        ch = ""
        k = 1
        j = 1
        ' The If chain turns k into a column letter: 0 gives A, and 8 gives I.
        For k = 0 To 8
            If k = 0 Then ch = "A"
            If k = 1 Then ch = "B"
            If k = 2 Then ch = "C"
            If k = 3 Then ch = "D"
            If k = 4 Then ch = "E"
            If k = 5 Then ch = "F"
            If k = 6 Then ch = "G"
            If k = 7 Then ch = "H"
            If k = 8 Then ch = "I"
            ' Rows 3 to 18 give 16 values, stored at second index 0 to 15. They start one row
            ' below the A2 destination.
            For j = 3 To 18
                aa = ""
                zz = xls.Worksheets(1).Range(ch & j).text
                ' The displayed cell text is copied one character at a time with commas swapped,
                ' so "1,234" becomes "1.234".
                For q = 1 To Len(zz)
                    If Mid$(zz, q, 1) = "," Then
                        aa = aa & "."
                    Else
                        aa = aa & Mid$(zz, q, 1)
                    End If
                Next q
                tabl3(k, j - 3) = aa
            Next j


        Next k
        ' The error is saved before cleanup, because the closing calls run under Resume Next and
        ' could replace Err.
        Dim echec As Integer = Err.Number
        Dim echecMsg As String = Err.Description
        xls.DisplayAlerts = False
        xls.Activeworkbook.close()
        xls.Workbooks.Close()
        xls.Quit()
        xls = Nothing
        If echec <> 0 Then
            ' Resume Next is turned off first, so the raised error reaches the caller instead of
            ' being skipped.
            On Error GoTo 0
            Err.Raise(echec, , echecMsg)
        End If

        ' This shows column B (index 1) for the first seven rows read.
        For k = 0 To 6
            MsgBox(tabl3(1, k))
        Next k
    End Sub
    Public Sub XE()
        On Error Resume Next
        Dim k, l As Integer
        Dim ch As String
        xls = CreateObject("Excel.Application")
        xls.Caption = "Mon fichier Excel" 'Titre de la fenetre Excel
        xls.Workbooks.Add()
        xls.worksheets(1).Name = "Feuil1"
        xls.worksheets(2).Name = "Feuil2"
        'Requete
        Err.Clear()
        With xls.Worksheets(1).QueryTables.Add(Connection:="URL;https://www.xe.com/currencytables/", destination:=xls.Worksheets(1).Range("$A$2"))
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
            .Refresh(BackgroundQuery:=False)
        End With
        ch = ""
        k = 1
        l = 1
        For k = 0 To 8
            If k = 0 Then ch = "A"
            If k = 1 Then ch = "B"
            If k = 2 Then ch = "C"
            If k = 3 Then ch = "D"
            If k = 4 Then ch = "E"
            If k = 5 Then ch = "F"
            If k = 6 Then ch = "G"
            If k = 7 Then ch = "H"
            If k = 8 Then ch = "I"
            ' Rows 3 to 19 give 17 values, filling the whole second dimension of tablXE.
            For l = 3 To 19
                aa = ""
                zz = xls.Worksheets(1).Range(ch & l).text
                For q = 1 To Len(zz)
                    If Mid$(zz, q, 1) = "," Then


                        aa = aa & "."


                    Else


                        aa = aa & Mid$(zz, q, 1)


                    End If


                Next q
                tablXE(k, l - 3) = aa
            Next l


        Next k
        Dim echec As Boolean = (Err.Number <> 0)

        'desactiver alertes
        xls.DisplayAlerts = False
        ' With alerts off, the unsaved workbook is closed without a save prompt.
        xls.Workbooks.Close()

        xls.Application.Quit()
        xls = Nothing

        xls.Quit()
        ' The boxes are cleared before the failure check, so a failed read leaves them empty.
        FXE.ListBox1.Items.Clear()
        FXE.ListBox2.Items.Clear()
        FXE.ListBox3.Items.Clear()
        If echec Then
            MsgBox("Impossible de lire la table des taux XE.")
            Exit Sub
        End If
        For k = 0 To 7
            FXE.ListBox1.Items.Add(tablXE(0, k))
            FXE.ListBox2.Items.Add(tablXE(1, k))
            ' Only the two arrow symbols add an entry to ListBox3; any other text in column C adds
            ' nothing, so ListBox3 may hold fewer items than the other two boxes.
            Select Case tablXE(2, k)
                Case "▲"
                    FXE.ListBox3.Items.Add("Conserver")
                Case "▼"
                    FXE.ListBox3.Items.Add("Vendre")
            End Select
        Next k
    End Sub

End Module
