' Pulls a table of currency rates from a web page into a hidden Excel workbook, copies a block of
' its cells into the shared array tabl3 with decimal commas turned into points, then closes Excel.
' It then loads the Attija table through the module-level OleDb objects (cnx, dta1, dts1, dtt1).
' When the first row's DateO differs from dateAttijari, it writes the scraped name and two rate
' columns into each row, stamped with that date. Finally it reloads the table in Ordre order,
' fills a Code column from each currency name and saves it back.
Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Net.Mail





Imports System.io
Imports System.IO.Compression
Imports ICSharpCode.SharpZipLib.Zip
Imports ICSharpCode.SharpZipLib.Core





Imports System.Windows.Forms.DataVisualization.Charting


Partial Module Module1


    ''' <summary>
    ''' Set to the number of Attija rows after the table is reloaded in Ordre order.
    ''' </summary>
    Public n2

    ''' <summary>
    ''' Date stamp compared with, and written into, the DateO column; it must be set before attijari
    ''' runs.
    ''' </summary>
    Public dateAttijari

    ''' <summary>
    ''' Scraped cell texts indexed as (column, row), with column 0 to 4 for sheet columns A to E and
    ''' row 0 for sheet row 3; only the first 17 rows are filled.
    ''' </summary>
    Public tabl3(8, 52) As Object






    Sub attijari()

        ' Any runtime error moves on to the next statement, so later steps still run when the web
        ' query or a database call fails.
        On Error Resume Next

        xls = CreateObject("Excel.Application")
        xls.Caption = "Mon fichier Excel"
        xls.Workbooks.Add()
        xls.Worksheets(1).Name = "Feuil1"
        xls.Worksheets(2).Name = "Feuil2"
        With xls.Worksheets(1).QueryTables.Add(Connection:="URL;" & My.Settings.UrlAttijari, destination:=xls.Worksheets(1).Range("$A$2"))

            .Name = "https://attijarinet.attijariwafa.com/particulier/public/coursdevise"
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
            ' A foreground refresh makes the call wait until the page is loaded, so the cell reads
            ' below see the imported data.
            .Refresh(BackgroundQuery:=False)
        End With

        Dim i, j As Integer

        Dim bb As String

        i = 1
        bb = ""
        j = 1

        ' The index i picks the letter, and the inner loop reads sheet rows 3 to 19.
        For i = 0 To 4
            If i = 0 Then bb = "A"
            If i = 1 Then bb = "B"
            If i = 2 Then bb = "C"
            If i = 3 Then bb = "D"
            If i = 4 Then bb = "E"

            For j = 3 To 19
                aa = ""
                zz = xls.Worksheets(1).Range(bb & j).text

                ' Rebuilds the text one character at a time, swapping each comma for a point; for
                ' example "10,85" becomes "10.85".
                For q = 1 To Len(zz)
                    If Mid(zz, q, 1) = "," Then
                        aa = aa & "."
                    Else
                        aa = aa & Mid(zz, q, 1)
                    End If

                Next
                ' Sheet row 3 lands in slot 0, so cell C5 is stored in tabl3(2, 2).
                tabl3(i, j - 3) = aa
            Next
        Next
        ' Turning off alerts stops Excel asking to save the unsaved workbook, so it can close
        ' without waiting for input.
        xls.DisplayAlerts = False
        xls.ActiveWorkbook.Close()
        xls.Workbooks.Close()
        xls.Application.Quit()
        xls = Nothing

        sql = "select * from Attija  "
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Attija")
        dtt1 = dts1.Tables("Attija")

        Dim a1 As Integer
        Dim b
        Dim ii
        Dim jj As Integer

        nb1 = dtt1.Rows.Count
        b = dateAttijari
        ' Rows are rewritten only when the stored date differs from dateAttijari, so a second run
        ' with the same date leaves the stored rates unchanged.
        If dtt1.Rows(0).Item("DateO") <> b Then 'le soir

            'ajouter la ligne des devises
            a1 = 8 ' 7 pas de ligne vide
            i = 1
            j = 1
            jj = 1
            a1 = 0
            For ii = 0 To nb1 - 1

                If Mid(tabl3(2, ii), 1, 8) = "COURONNE" Then

                End If
                If Mid(tabl3(2, ii), 1, 3) = "YEN" Then

                End If

                'ajout dateO
                If tabl3(3, ii) <> Nothing Then
                    ' Row ii of the table receives scraped row ii, so the table order must match
                    ' the order of the page rows.
                    dtt1.Rows(ii).Item("Devises") = tabl3(2, ii)

                End If
                If tabl3(3, ii) <> Nothing Then
                    dtt1.Rows(ii).Item("C1") = tabl3(3, ii)

                End If
                If tabl3(4, ii) <> Nothing Then
                    dtt1.Rows(ii).Item("C2") = tabl3(4, ii)

                End If
                dtt1.Rows(ii).Item("DateO") = b
                ' The command builder creates the UPDATE command from the adapter's SELECT, and
                ' Update then writes the changed rows back through cnx.
                cmdb1 = New OleDbCommandBuilder(dta1)
                dta1.Update(dts1, "Attija")
            Next ii
            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Attija")
            dts1.Clear()


        End If
        ' Reloading by Ordre gives a fixed row order for the code assignment and for whatever
        ' reads dtt1 afterwards.
        sql = "select * from Attija order by Ordre"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Attija")
        dtt1 = dts1.Tables("Attija")

        'ajout code
        n2 = dtt1.Rows.Count
        For i = 0 To n2 - 1
            xdevise = dtt1.Rows(i).Item("Devises")
            ' Names must match the scraped text exactly; a name that is not listed keeps whatever
            ' Code it already had.
            Select Case xdevise


                Case "DOLLARS USD"
                    dtt1.Rows(i).Item("Code") = "USD"
                Case "COURONNE DANOISE"
                    dtt1.Rows(i).Item("Code") = "DKK"
                Case "COURONNE NORVEGIENNE"
                    dtt1.Rows(i).Item("Code") = "NOK"
                Case "COURONNE SUEDOISE"
                    dtt1.Rows(i).Item("Code") = "SEK"
                Case "DINAR KOWEITIEN(BB)"
                    dtt1.Rows(i).Item("Code") = "KWD"

                Case "DINAR BAHREIN"
                    dtt1.Rows(i).Item("Code") = "BHD"

                Case "DIRHAM E-A-U (BB)"
                    dtt1.Rows(i).Item("Code") = "AED"

                Case "DOLLAR CANADIEN"
                    dtt1.Rows(i).Item("Code") = "CAD"

                Case "EURO"
                    dtt1.Rows(i).Item("Code") = "EUR"

                Case "FRANC SUISSE"
                    dtt1.Rows(i).Item("Code") = "CHF"

                Case "LIVRE STERLING"
                    dtt1.Rows(i).Item("Code") = "GBP"

                Case "LIVRE DE GIBRALTAR"
                    dtt1.Rows(i).Item("Code") = "GIP"

                Case "LIVRE IRLANDAISE"
                    dtt1.Rows(i).Item("Code") = "IEP"

                Case "RIYAL QATARI"
                    dtt1.Rows(i).Item("Code") = "QAR"

                Case "RIYAL SAOUDIEN (BB)"
                    dtt1.Rows(i).Item("Code") = "SAR"
                Case "RIYAL OMANAIS"
                    dtt1.Rows(i).Item("Code") = "OMR"
            End Select

        Next


        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "Attija")
        ' The final reload leaves dts1 and dtt1 holding the saved table, sorted by Ordre, once
        ' attijari returns.
        sql = "select * from Attija order by Ordre"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)

        cmd1.Connection = cnx
        dta1.Fill(dts1, "Attija")

        dtt1 = dts1.Tables("Attija")

    End Sub

End Module
