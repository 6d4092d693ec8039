Imports System.Data.OleDb
Imports ICSharpCode.SharpZipLib.Zip
Imports Microsoft.VisualBasic.FileIO

Partial Module Module1


    Public Sub Bourse()
        ' Any error from Excel, the network or the database is skipped, and the next statement
        ' runs, so this routine never raises to its caller.
        On Error Resume Next

        Dim d1 As String
        Dim h As Integer, a As Integer, x As Integer

        Dim osheet As Microsoft.Office.Interop.Excel.Worksheet

        Dim oexcelApplic As Microsoft.Office.Interop.Excel.Application
        oexcelApplic = CreateObject("Excel.Application")
        oexcelApplic.Caption = "Mon fichier Excel"

        oexcelApplic.Workbooks.Add()
        oexcelApplic.Worksheets(1).name = "Feuil1"
        oexcelApplic.Worksheets(2).name = "Feuil2"

        ' relie Excel à la page web
        With oexcelApplic.Worksheets(1).QueryTables.Add("URL;" & "https://www.boursorama.com/bourse/devises/taux-de-change/", oexcelApplic.Worksheets(1).Range("$A$2"))
            .Name = "https://www.boursorama.com/bourse/devises/taux-de-change/"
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
            ' Refreshing with BackgroundQuery False blocks until the page has been imported, so
            ' the cell reads below see the downloaded data.
            .Refresh(BackgroundQuery:=False)
        End With



        d1 = ""
        a = 1
        x = 1

        'REMPLISSAGE DU TABLEAU tabl3(d-3,a-3)

        For a = 0 To 8
            ' The column index a maps to letters A to I, and a is also tabl3's first index.
            If a = 0 Then d1 = "A"
            If a = 1 Then d1 = "B"
            If a = 2 Then d1 = "C"
            If a = 3 Then d1 = "D"
            If a = 4 Then d1 = "E"
            If a = 5 Then d1 = "F"
            If a = 6 Then d1 = "G"
            If a = 7 Then d1 = "H"
            If a = 8 Then d1 = "I"

            ' Row x is stored at tabl3 index x - 3, so sheet rows 3 to 19 become indices 0 to 16.
            For x = 3 To 19
                aa = ""
                zz = oexcelApplic.Worksheets(1).Range(d1 & x).text
                ' Cell text is rebuilt one character at a time; for example "1,0823" becomes
                ' "1.0823".
                For q = 1 To Len(zz)
                    If Mid(zz, q, 1) = "," Then
                        aa = aa & "."
                    Else
                        aa = aa & Mid(zz, q, 1)
                    End If

                Next q


                tabl3(a, x - 3) = aa




            Next x

        Next a
        oexcelApplic.ActiveWorkbook.Close()

        'fermeture Excel
        oexcelApplic.Workbooks.Close()
        oexcelApplic = Nothing

        '       ici les cours ont été rempli partie boursorama 


        sql = "select * from CoursJG "

        dts1.Clear()


        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "CoursJG")

        dtt1 = dts1.Tables("CoursJG")
        nb1 = dtt1.Rows.Count

        d1 = ""
        ' Today is converted to text, and only its first 10 characters are kept for comparison
        ' with the stored DateO.
        d1 = Mid(Today, 1, 10)
        ' Only the first row's DateO is checked, so all rows are rewritten at most once for each
        ' new date text.
        If dtt1.Rows(0).Item("DateO") <> d1 Then

            h = 8

            x = 1
            a = 1

            For x = 0 To (nb1 - 1)
                ' Database row x is paired with scraped row x, so CoursJG's unsorted row order
                ' must match the page's row order; column C supplies the currency name.
                dtt1.Rows(x).Item("Devises") = "1 " & tabl3(2, x)
                ' Names starting with COURONNE or YEN get a "100 " prefix instead of "1 ".
                If Mid(tabl3(2, x), 1, 8) = "COURONNE" Then dtt1.Rows(x).Item("Devises") = "100 " & tabl3(2, x)
                If Mid(tabl3(2, x), 1, 3) = "YEN" Then dtt1.Rows(x).Item("Devises") = "100 " & tabl3(2, x)
                ' A string compared with Nothing equals an empty string, so blank cells in columns
                ' D and E leave C1 and C2 unchanged.
                If tabl3(3, x) <> Nothing Then dtt1.Rows(x).Item("C1") = tabl3(3, x)
                If tabl3(4, x) <> Nothing Then dtt1.Rows(x).Item("C2") = tabl3(4, x)
                '       Maj de l'enregistrement
                dtt1.Rows(x).Item("DateO") = d1
                ' The command builder generates the update command from the select, and each row
                ' is saved as soon as it is changed.
                cmdb1 = New OleDbCommandBuilder(dta1)
                dta1.Update(dts1, "CoursJG")

            Next x


            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "CoursJG")
            dts1.Clear()
        End If


        sql = "select * from CoursJG order by ordre"

        dts1.Clear()


        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "CoursJG")

        dtt1 = dts1.Tables("CoursJG")

        dts1.Clear()

        Exit Sub

    End Sub


    Public Sub invEurMad()
        Dim x As Integer, h As Integer, a As Integer
        Dim d1 As String, cc
        Dim osheet As Microsoft.Office.Interop.Excel.Worksheet

        Dim oexcelApplic As Microsoft.Office.Interop.Excel.Application
        oexcelApplic = CreateObject("Excel.Application")
        oexcelApplic.Caption = "Mon fichier Excel"

        oexcelApplic.Workbooks.Add()
        oexcelApplic.Worksheets(1).name = "Feuil1"
        oexcelApplic.Worksheets(2).name = "Feuil2"

        ' relie Excel à la page web
        With oexcelApplic.Worksheets(1).QueryTables.Add("URL;" & "https://www.investing.com/currencies/exchange-rates-table", oexcelApplic.Worksheets(1).Range("$A$2"))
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

        d1 = ""
        a = 1
        x = 1

        'REMPLISSAGE DU TABLEAU tabl3(d-3,a-3)

        For a = 0 To 8
            If a = 0 Then d1 = "A"
            If a = 1 Then d1 = "B"
            If a = 2 Then d1 = "C"
            If a = 3 Then d1 = "D"
            If a = 4 Then d1 = "E"
            If a = 5 Then d1 = "F"
            If a = 6 Then d1 = "G"
            If a = 7 Then d1 = "H"
            If a = 8 Then d1 = "I"

            ' Only rows 3 to 18 are read here, filling tabl3 indices 0 to 15; index 16 keeps
            ' whatever an earlier Bourse run left there.
            For x = 3 To 18
                aa = ""
                zz = oexcelApplic.Worksheets(1).Range(d1 & x).text


                For q = 1 To Len(zz)
                    If Mid(zz, q, 1) = "," Then
                        aa = aa & "."
                    Else
                        aa = aa & Mid(zz, q, 1)
                    End If
                Next q


                tabl3(a, x - 3) = aa

            Next x

        Next a
        oexcelApplic.ActiveWorkbook.Close()

        'fermeture Excel
        oexcelApplic.Workbooks.Close()
        oexcelApplic = Nothing


    End Sub


End Module
