' Menu and button handlers on the main form, chiefly one that imports a table of rates from a web
' page through Excel and stores it in a local Access database. That import runs in a fixed order:
' Excel loads the page, cells C39:F55 are read into the shared array tabl3 with decimal commas
' turned into points, Excel is closed, and the CoursJ18 table is overwritten and saved twice.
' tabl3 and the connection, adapter and dataset objects are not locals, so their contents outlive
' each handler. Other members test the internet link, copy a database into a yearly folder,
' download a file by FTP and open other forms.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports System.Net

Partial Public Class FMenu
    Inherits System.Windows.Forms.Form

    Private Sub AttijariToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AttijariToolStripMenuItem.Click

        ' attijari runs before FIATTIJ is shown, so the form opens after that call returns.
        attijari()
        FIATTIJ.Show()
    End Sub

    Private Sub AutresToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutresToolStripMenuItem.Click
        Dim xls_app = New Excel.Application

        xls_app.Caption = "Mon fichier Excel"

        '---> Créer un nouveau classeur
        xls_app.Workbooks.Add()
        xls_app.Worksheets(1).Name = "Feuil1"
        xls_app.Worksheets(2).Name = "Feuil2"
        ' The "URL;" prefix makes this a web query, whose result is laid out from cell A1 of the
        ' first sheet.
        Dim result = xls_app.Worksheets(1).QueryTables.Add(Connection:="URL;" & My.Settings.UrlAssaref, destination:=xls_app.Worksheets(1).Range("$A$1"))
        With result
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
            ' Refreshing with BackgroundQuery False waits until the page is loaded, so the cells
            ' read below already hold the imported values.
            .Refresh(BackgroundQuery:=False)
        End With
        Dim lig As String = ""
        Dim H, H1, H2, i, j, m, n, g, cx, k, kk As Integer
        Dim lim As Integer
        Dim idx As Object
        Dim a1 As String
        Dim tablo(,) As Object = New Object(8, 16) {}
        lig = ""
        H = 2
        m = 42

        ' j runs from 2 to 5 and picks sheet columns C to F, and it is also the first index into
        ' tabl3, so column C lands in tabl3(2, …) and column F in tabl3(5, …).
        j = 2
        Do While j <= 5
            If j = 2 Then lig = "C"
            If j = 3 Then lig = "D"
            If j = 4 Then lig = "E"
            If j = 5 Then lig = "F"
            m = 39
            ' Rows 39 to 55 give 17 values per column, stored at tabl3 indices 0 to 16.
            Do While m <= 55
                aa = ""
                zz = xls_app.Worksheets(1).Range(lig & m).text()
                q = 1
                lim = Len(zz)
                ' Each character is copied, and commas are swapped for points, so a cell showing
                ' "10,8523" is stored as "10.8523".
                Do While q <= lim
                    If Mid(zz, q, 1) = "," Then
                        aa = aa & "."
                    Else
                        aa = aa & Mid(zz, q, 1)
                    End If
                    q = q + 1
                Loop
                ' The sheet row is shifted by 39, so row 39 is stored at index 0.
                tabl3(j, m - 39) = aa
                m = m + 1
            Loop
            j = j + 1
        Loop

        j = 1
        m = 1

        ' With alerts off, closing the workbook does not stop to ask about saving it.
        xls_app.DisplayAlerts = False
        xls_app.ActiveWorkbook.Close()
        xls_app.Workbooks.Close()
        xls_app.Application.Quit()

        xls_app = Nothing
        ' a1 takes the first ten characters of today's date as text, so its layout follows the
        ' machine's date format.
        a1 = Mid(Today, 1, 10)

        chemin = Application.StartupPath & "\CoursJ.mdb"
        '-------- programme -----------------

        conn1 = "provider = microsoft.jet.oledb.4.0 ; data source = " & Application.StartupPath & "\Coursj.mdb;"
        cnx1 = New OleDbConnection
        cnx1.ConnectionString = conn1
        cnx1.Open()
        sql = "select * from CoursJ18"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dta1.Fill(dts1, "CoursJ18")
        dtt1 = dts1.Tables("CoursJ18")
        nb1 = dtt1.Rows.Count()
        g = 8
        cx = 1
        m = 1
        k = 0 : kk = 0
        ' From here on, any runtime error jumps to the next statement, so a row or field that
        ' cannot be set keeps its previous value.
        On Error Resume Next

        For idx = 0 To nb1 - 1

            If (idx = 0) Then k = Format(Val(dtt1.Rows(0).Item("C1")), "00.0000")
            If (idx = 1) Then kk = Format(Val(dtt1.Rows(1).Item("C1")), "00.0000")


            For cx = 1 To 6
                ' Row idx of CoursJ18 receives the values read from sheet row 39 + idx, so table
                ' row 0 matches sheet row 39.
                dtt1.Rows(idx).Item("C1") = tabl3(2, idx)
                dtt1.Rows(idx).Item("C2") = tabl3(3, idx)
                dtt1.Rows(idx).Item("C3") = tabl3(4, idx)
                dtt1.Rows(idx).Item("C4") = tabl3(5, idx)

                ' Only columns 2 to 5 of tabl3 are filled by this handler, so C5 and C6 are
                ' overwritten only when tabl3(6, idx) or tabl3(7, idx) already hold text.
                If tabl3(6, idx) <> "" Then dtt1.Rows(idx).Item("C5") = tabl3(6, idx)
                If tabl3(7, idx) <> "" Then dtt1.Rows(idx).Item("C6") = tabl3(7, idx)
                dtt1.Rows(0).Item("DateC") = a1

            Next
        Next

        ' The command builder derives the update command from the "select * from CoursJ18" query
        ' held by the adapter, and Update writes the changed rows back to the file.
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "CoursJ18")

        For cx = 0 To nb1 - 1
            ' Every row receives the same ratio of row 0's C1 to row 1's C1; for example 10.80
            ' over 10.00 stores 1.08 in EurUsd on each row.
            dtt1.Rows(cx).Item("EurUsd") = dtt1.Rows(0).Item("C1") / dtt1.Rows(1).Item("C1")
        Next

        ' A second save is needed because EurUsd was changed after the first Update.
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "CoursJ18")
        dts1.Clear()
        cnx1.Close()
        cnx1 = Nothing
        lig = ""
        FCB.Show()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Process.Start(My.Settings.UrlSiteWeb)
    End Sub
    Function IsConnectionAvailable() As Boolean
        Dim response As WebResponse
        Dim objUri As System.Uri = New System.Uri(My.Settings.UrlConnexion)
        Dim request As WebRequest = WebRequest.Create(objUri)
        'fonction pour verifier la connexion internet
        Try
            response = request.GetResponse
            response.Close()
            response = Nothing
            Return True
        Catch ex As Exception
            response = Nothing
            request = Nothing
            Return False
        End Try
    End Function

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call deconnect()
        Dim m1 As Integer
        m1 = Year(Today) - 1
        ' The archive folder is named after last year, so in 2024 the database is copied to
        ' "2023\ChangeG.mdb" under the program folder.
        Dim chemin As String = Application.StartupPath & "\" & m1 & "\ChangeG.mdb"
        fich1 = Dir(chemin)
        ' Dir returns an empty string when the file is absent, and the folder is then created
        ' before the copy.
        If fich1 = "" Then
            MkDir(Application.StartupPath & "\" & m1)
        End If
        FileCopy(Application.StartupPath & "\ChangeG.mdb", Application.StartupPath & "\" & m1 & "\ChangeG.mdb")
        MsgBox("ok")
    End Sub

    Public Sub DownloadFileFTP(ByVal FichierLocal As String, ByVal FichierFTP As String, ByVal hote As String, ByVal identifiant As String, ByVal motdepasse As String)
        Dim requestDownload As FtpWebRequest
        ' requete FTP pour téléchargement de fichier
        Dim urlFTP As String = hote + FichierFTP
        requestDownload = FtpWebRequest.Create(urlFTP)
        requestDownload.Credentials = New NetworkCredential(identifiant, motdepasse)
        requestDownload.KeepAlive = False
        requestDownload.UseBinary = True
        ' UsePassive False selects active FTP mode, and UseBinary transfers the bytes unchanged.
        requestDownload.UsePassive = False
        requestDownload.Method = Net.WebRequestMethods.Ftp.DownloadFile

        ' exécution de la requete
        Using responseDownload As FtpWebResponse = requestDownload.GetResponse

            ' récupération des données et création du fichier sur le disque local
            Using responseDownloadStream As IO.Stream = responseDownload.GetResponseStream()
                ' FileMode.Create replaces any existing local file with the downloaded content.
                Using fs As New IO.FileStream(FichierLocal, IO.FileMode.Create)
                    Dim buffer(2047) As Byte
                    Dim read As Integer = 0
                    Do
                        ' The stream is read in 2048-byte chunks until Read returns 0, which marks
                        ' the end of the download; writing that last zero-length chunk adds
                        ' nothing.
                        read = responseDownloadStream.Read(buffer, 0, buffer.Length)
                        fs.Write(buffer, 0, read)
                    Loop Until read = 0
                    responseDownloadStream.Close()
                    fs.Flush()
                    fs.Close()
                End Using
                responseDownloadStream.Close()
            End Using
            responseDownload.Close()
            MsgBox("téléchargé !!!")
        End Using
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        fich1 = "B-02-12-22-11-00120-0000-0500-08.csv"
        fich2 = "d:\2022\B-02-12-22-11-00120-0000-0500-08.csv"
        ' The remote file name is added to the folder URL, and the download is saved under fich2
        ' on the local disk.
        DownloadFileFTP(fich2, fich1, "ftp://exchange-office.example/G20/", "FTP_USER", "FTP_PASSWORD")
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub ClientsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientsToolStripMenuItem.Click
        FClient.Show()
    End Sub

    Private Sub ListeNoireToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeNoireToolStripMenuItem.Click
        FListN.Show()
    End Sub

    Private Sub CommisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommisToolStripMenuItem.Click

    End Sub
End Class
