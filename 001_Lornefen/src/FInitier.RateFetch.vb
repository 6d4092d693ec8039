' Downloads exchange-rate tables from web pages into a hidden Excel workbook, reads chosen cells
' into the shared arrays, writes one set into the Access table CoursJ20, and uploads a copy of the
' Access file over FTP. Excel is driven late-bound through the xls object. Each import blocks
' until its query table has loaded, then reads fixed cell ranges and quits Excel. Cours2 fills
' tabsrf and saves it to Bureaux.mdb in the same call. EnvoiFtpB sends whatever Bureaux.mdb holds
' when it runs.
Imports System.IO
Imports Microsoft.Office.Interop
Partial Public Class FInitier
    Inherits System.Windows.Forms.Form

    Public Sub CoursBMCE()

        ' Resets both arrays over indices 0..8 by 0..16, so any index the reading loop below does
        ' not reach stays 0.
        For I = 0 To 8
            For j = 0 To 16


                tabl1(I, j) = 0
                tabl2(I, j) = 0

            Next
        Next

        ' Starts a new Excel instance through COM and keeps it in the shared xls field until the
        ' end of the method.
        xls = CreateObject("Excel.Application", "")
        xls.Caption = "Mon fichier Excel"
        xls.Workbooks.Add()
        xls.Worksheets(1).Name = "Feuil1"
        xls.Worksheets(2).Name = "Feuil2"


        ' Imports the configured web page at cell A1. The Refresh call with BackgroundQuery False
        ' overrides the asynchronous setting and waits for the download, so the cells can be read
        ' straight after.
        With xls.Worksheets(1).QueryTables.Add(Connection:="URL;" & My.Settings.UrlBmce, destination:=xls.Worksheets(1).Range("$A$1"))

            .Name = "https://www.bmcecapitalbourse.com/bkbbourse/devises"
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

        Dim ch As String
        ch = ""

        Dim z, k, n As Integer
        z = 1
        k = 1
        ' Maps z = 1..8 to sheet columns B..I; for example, z = 3 reads column D into tabl2(2,
        ' ...).
        For z = 1 To 8

            If z = 1 Then
                ch = "B"
            End If
            If z = 2 Then
                ch = "C"
            End If
            If z = 3 Then
                ch = "D"
            End If
            If z = 4 Then
                ch = "E"
            End If
            If z = 5 Then
                ch = "F"
            End If
            If z = 6 Then
                ch = "G"
            End If
            If z = 7 Then
                ch = "H"
            End If
            If z = 8 Then
                ch = "I"
            End If


            k = 3

            ' Sheet rows 3..18 go to tabl2 indices 1..16 through k - 2. Row 3 goes to index 1, and
            ' index 0 keeps the zero set above.
            For k = 3 To 18

                aa = ""
                zz = xls.Worksheets(1).Range(ch & CStr(k)).text
                n = Len(zz)
                ' Turns decimal commas into points because Val only reads a point as the decimal
                ' separator. "10,52" becomes "10.52" and gives 10.52, and an empty cell gives 0.
                For q = 1 To n
                    If Mid(zz, q, 1) = "," Then
                        aa = aa & "."

                    Else
                        aa = aa & Mid(zz, q, 1)
                    End If

                Next
                tabl2(z - 1, k - 2) = Val(aa)
            Next
        Next

        ' Turning alerts off stops Excel from prompting to save the unsaved workbook, so the close
        ' and quit can finish without user input.
        xls.DisplayAlerts = False
        xls.ActiveWorkbook.Close()
        xls.Workbooks.Close()

        xls.Application.Quit()
        xls = Nothing

    End Sub
    Public Sub Cours2()

        Dim dat As String
        dat = ""
        Dim z As Integer
        Dim z1 As Integer

        z = 1
        z1 = 1
        Dim warez As Boolean
        warez = False
        Dim val1, val4 As Integer
        Dim j As Integer
        val4 = 18


        Dim xls As Excel.Application
        xls = CreateObject("Excel.Application", "")
        xls.Caption = "Mon fichier Excel"
        xls.Workbooks.Add()
        xls.Worksheets(1).Name = "Feuil1"
        xls.Worksheets(2).Name = "Feuil2"

        With xls.Worksheets(1).QueryTables.Add(Connection:="URL;" & My.Settings.UrlAssaref, destination:=xls.Worksheets(1).Range("$A$1"))
            .Name = "www.assaref.ma"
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


        K = 18

        ' When D3 and D4 hold the same text, the sheet is read down to row 36 (34 rows) instead of
        ' row 18 (16 rows).
        If xls.Worksheets(1).Range("D3").text = xls.Worksheets(1).Range("D4").text Then
            warez = True
            val4 = 36

        End If


        z = 1
        For val1 = 3 To val4


            If warez = False Then
                ' Column D goes into tabsrf(0, ...) and column E into tabsrf(1, ...), kept as cell
                ' text at index val1 - 2; for example, row 3 goes to index 1.
                tabsrf(0, val1 - 2) = xls.Worksheets(1).Range("D" & CStr(val1)).text
            Else

                tabsrf(0, val1 - 2) = xls.Worksheets(1).Range("D" & CStr(val1)).text
                j = j + 1
            End If
            If warez = False Then
                tabsrf(1, val1 - 2) = xls.Worksheets(1).Range("E" & CStr(val1)).text
            Else
                tabsrf(1, val1 - 2) = xls.Worksheets(1).Range("E" & CStr(val1)).text
                j = j + 1
            End If

        Next

        xls.DisplayAlerts = False
        xls.ActiveWorkbook.Close()
        xls.Workbooks.Close()
        xls.Application.Quit()
        xls = Nothing

        Dim du As String
        Dim n, z2, z5 As Integer

        du = Mid(Today, 1, 10)

        chemin = System.Windows.Forms.Application.StartupPath & "\Bureaux.mdb"

        ' Opens Bureaux.mdb beside the executable through the Jet OLE DB provider.
        conn1 = "provider = microsoft.jet.oledb.4.0 ; data source = " & System.Windows.Forms.Application.StartupPath & "\Bureaux.mdb;"
        cnx1 = New OleDb.OleDbConnection
        cnx1.ConnectionString = conn1
        cnx1.Open()
        Try
        sql = "select * from CoursJ20"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dta1.Fill(dts1, "CoursJ20")
        dtt1 = dts1.Tables("CoursJ20")
        nb1 = dtt1.Rows.Count


        z5 = 8
        z1 = 1
        z2 = 1
        ' Table row n - 1 takes tabsrf index n, so the first row gets the values read from sheet
        ' row 3.
        For n = 1 To nb1


            dtt1.Rows(n - 1).Item("RachatB") = tabsrf(0, n)
            dtt1.Rows(n - 1).Item("RBP") = tabsrf(1, n)


        Next
        ' The command builder writes UPDATE commands from the select query so that dta1.Update can
        ' save the changed RachatB and RBP values.
        cmdb1 = New OleDb.OleDbCommandBuilder(dta1)

        dta1.Update(dts1, "CoursJ20")
        dts1.Clear()


        Finally
            ' Closes the connection even when the fill or the update throws.
            cnx1.Close()
        End Try
        cnx1 = Nothing


    End Sub

    Public Sub EnvoiFtpB()


        Dim j As Integer

        fich1 = System.Windows.Forms.Application.StartupPath & "\Bureaux.mdb"
        fich2 = System.Windows.Forms.Application.StartupPath & "\BureauxF.mdb"

        ' Dir returns an empty string when BureauxF.mdb is absent, so Kill only runs when an
        ' earlier copy exists.
        fich3 = Dir(fich2)
        If fich3 <> "" Then
            Kill(fich2)
        End If


        FileCopy(fich1, fich2)


        j = 0

        ' The counter lets only the first process named MSACCESS be ended.
        For Each p As Process In Process.GetProcessesByName("MSACCESS")
            j = j + 1
            If (j) = 1 Then p.Kill()

        Next


        ' j carries on from the previous loop, so this loop can only end a process when the first
        ' loop found none.
        For Each p As Process In Process.GetProcessesByName(fich1)
            j = j + 1
            If (j) = 1 Then p.Kill()

        Next


        ' Uploads BureauxF.mdb to the configured FTP address with the configured user and
        ' password. The whole file is read into memory first.
        Dim request As System.Net.FtpWebRequest = CType(System.Net.WebRequest.Create(My.Settings.FtpBureaux), System.Net.FtpWebRequest)

        request.Credentials = New System.Net.NetworkCredential(My.Settings.FtpUtilisateur, My.Settings.FtpMotPasse)


        request.Method = System.Net.WebRequestMethods.Ftp.UploadFile

        Dim bFile() As Byte = System.IO.File.ReadAllBytes(fich2)

        Dim oStream As System.IO.Stream = request.GetRequestStream

        Try

            oStream.Write(bFile, 0, bFile.Length)
            oStream.Close()
            oStream.Dispose()

        Catch ex As Exception

            ' Any failure while writing the request stream is reported only with a message box.
            MsgBox("Erreur d'envoi !!")
        Finally
            oStream.Dispose()
        End Try

    End Sub
    Public Sub EnvoiFtpBD()


        Dim date1 As String
        ' Builds the date folder name as day-month-year with no zero padding; for example, day 5
        ' of month 3 gives "5-3-" followed by the year.
        date1 = DateAndTime.Day(Today) & "-" & Month(Today) & "-" & Year(Today)

        fich1 = System.Windows.Forms.Application.StartupPath & "\" & date1 & "\"
        fich2 = "ftp://203.0.113.10/G19/*.*"

        Dim request As System.Net.FtpWebRequest = CType(System.Net.WebRequest.Create("ftp://203.0.113.10/Httpdocs/G19"), System.Net.FtpWebRequest)

        request.Credentials = New System.Net.NetworkCredential(My.Settings.FtpUtilisateurGrt, My.Settings.FtpMotPasseGrt)


        request.Method = System.Net.WebRequestMethods.Ftp.DownloadFile

        Dim bFile() As Byte = System.IO.File.ReadAllBytes(fich2)

        Dim oStream As System.IO.Stream = request.GetRequestStream

        Try

            oStream.Write(fich1, 0, bFile.Length)
            oStream.Close()
            oStream.Dispose()
            MsgBox("ok")

        Catch ex As Exception

            MsgBox("Erreur d'envoi !!")
        End Try

    End Sub


End Class
