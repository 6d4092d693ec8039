' Fetches a web table of foreign banknote exchange rates into an Excel worksheet, converts an 8 by
' 16 block of its cells to numbers in the shared array tabl1, then closes Excel. A second routine
' shuts down the workbooks and ends an EXCEL process. The module also uploads a local file by FTP.
' The shared xls object must hold a running Excel instance with a worksheet before CBKAM is
' called.
Imports System.Threading
Imports System.Net
Imports System.IO
Imports ICSharpCode.SharpZipLib.Zip
Imports ICSharpCode.SharpZipLib.Core
Imports Microsoft.Office.Interop

Partial Module Module1
    Public Sub CBKAM()
        ' The query table writes the downloaded page table into the first worksheet, starting at
        ' cell A1.
        With xls.Worksheets(1).QueryTables.Add(Connection:="URL;http://www.bkam.ma/Marches/Principaux-indicateurs/Marche-des-changes/Cours-de-change/Cours-des-billets-de-banque-etrangers", destination:=xls.Worksheets(1).Range("$A$1"))
            .Name = "http://www.bkam.ma/Marches/Principaux-indicateurs/Marche-des-changes/Cours-de-change/Cours-des-billets-de-banque-etrangers"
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
            ' Setting BackgroundQuery to False makes the refresh wait until the data has arrived,
            ' so the cell reads below see the imported values.
            .Refresh(BackgroundQuery:=False)
        End With

        Dim col As String
        col = ""
        Dim A As Integer = 1
        Dim B As Integer = 1
        ' A counts 1 to 8 and selects columns B to I, so A=1 reads column B.
        For A = 1 To 8
            If A = 1 Then col = "B"
            If A = 2 Then col = "C"
            If A = 3 Then col = "D"
            If A = 4 Then col = "E"
            If A = 5 Then col = "F"
            If A = 6 Then col = "G"
            If A = 7 Then col = "H"
            If A = 8 Then col = "I"
            For B = 3 To 18
                aa = ""
                zz = xls.Worksheets(1).Range(col & B).text
                ' Commas become dots so that Val parses the decimal part, for example "10,52"
                ' becomes "10.52" and then 10.52.
                For q = 1 To Len(zz)
                    If Mid(zz, q, 1) = "," Then
                        aa = aa & "."
                    Else
                        aa = aa & Mid(zz, q, 1)
                    End If
                Next q
                ' Cell (D,5) is stored in tabl1(2,3), so the first index runs 0 to 7 and the
                ' second runs 1 to 16.
                tabl1(A - 1, B - 2) = Val(aa)
            Next B
        Next A

        ' With alerts turned off, Excel closes the workbooks without prompting to save the
        ' imported data.
        xls.DisplayAlerts = False
        xls.Workbooks.Close()
        xls.Application.Quit()
        xls = Nothing 'proche excel appication

    End Sub
    Public Sub fermexcel()
        ' Errors are ignored so the cleanup continues even when xls is already Nothing or has no
        ' open workbook.
        On Error Resume Next
        xls.ActiveWorkbook.Close()
        xls.Workbooks.Close()
        xls = Nothing 'proche excel appication
        Dim count As Integer
        Dim proc As Process = Nothing
        Dim procs() As Process = Process.GetProcessesByName("EXCEL")
        count = 0
        For Each proc In procs
            count = count + 1
        Next
        ' A process is killed only when more than one EXCEL process is running, and it is the last
        ' one the loop enumerated.
        If count > 1 Then
            proc.Kill()
        End If
    End Sub
    Sub main()
        Etab()
        codEtablisse()
        Dim resultatrein3 As Object
        Dim Cnstr As String = System.Windows.Forms.Application.StartupPath() & "\ChangeG.mdb"
        Dim destinationFile As String = System.Windows.Forms.Application.StartupPath() & "\" & codetablis1 & ".rar"

    End Sub
    Sub progchange(ByVal sender As Object, ByVal e As UploadProgressChangedEventArgs)


    End Sub
    Public Function UploadFTPFiles(ByVal ftpAddress As String, _
                                   ByVal ftpUser As String, _
                                   ByVal ftpPassword As String, _
                                   ByVal fileToUpload As String, _
                                   ByVal targetFileName As String, _
                                   ByVal deleteAfterUpload As Boolean _
                                  ) As Boolean
        Try
            Dim credential As New NetworkCredential(ftpUser, ftpPassword)
            Dim fileRequest As FtpWebRequest
            ' The target URI is the server address, a slash, and the remote file name.
            fileRequest = CType(WebRequest.Create(ftpAddress & "/" & targetFileName), FtpWebRequest)
            fileRequest.KeepAlive = False
            fileRequest.Method = WebRequestMethods.Ftp.UploadFile
            fileRequest.Credentials = credential
            ' The transfer uses active mode and waits up to 180000 ms, which is three minutes.
            fileRequest.UsePassive = False
            fileRequest.Timeout = 180000

            Using localFile = New FileStream(fileToUpload, FileMode.Open)
                ' VB array bounds give the upper index, so a 1000-byte file gives fileBuffer(999),
                ' which holds 1000 elements.
                Dim fileBuffer(Convert.ToInt32(localFile.Length - 1)) As Byte
                localFile.Read(fileBuffer, 0, fileBuffer.Length)

                localFile.Close()

                fileRequest.ContentLength = fileBuffer.Length

                Using fileStream = fileRequest.GetRequestStream()
                    fileStream.Write(fileBuffer, 0, fileBuffer.Length)
                    fileStream.Close()
                End Using

                Using fileResponse = CType(fileRequest.GetResponse(), FtpWebResponse)

                    ' The local file is deleted only after the server response has been received.
                    If deleteAfterUpload Then
                        My.Computer.FileSystem.DeleteFile(fileToUpload)
                    End If
                    fileResponse.Close()
                End Using
            End Using
            Return True
        Catch
            MsgBox("erreur!")
        End Try


    End Function


End Module
