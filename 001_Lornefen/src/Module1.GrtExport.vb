' Exports the Achat, vente and Banque tables to semicolon-separated CSV files in the application
' startup folder and uploads each one by FTP. The work runs in three rounds in a fixed order:
' write the file, close it, then read it back and send it. Each round reuses the module-level
' query objects (sql, cmd, dta, dts, dtt, nb, xx) and the open connection cnx. Each round also
' sets fich10, fichG, fich2 and fich3 to the file it handles. Etab and codEtablisse are called
' first, before codEtablis and codetablis1 are read to build names.
Imports System.Data.Odbc
Imports System.Data.OleDb
Imports vb = Microsoft.VisualBasic
Imports System.IO
Imports System.Net
Imports ICSharpCode.SharpZipLib.Zip
Imports System.String

Partial Module Module1

    Public Sub envoiGRT18()

        Dim fich_ftp As String
        Dim rcode As String = ""
        Dim repons As Boolean = False

        Dim vfich As String
        Dim fnc As StreamWriter
        Dim counter As Integer
        counter = 0

        Call Etab()
        Call codEtablisse()
        xdate = Today
        rep = xdate
        var1 = codEtablis

        vdat = rep
        yy = ""
        ' Turns the date text into a hyphenated form by replacing each slash. Mid returns an empty
        ' string past the end, so the two extra passes add nothing.
        For I = 1 To Len(rep) + 2
            xx = Mid(rep, I, 1)
            If xx = "/" Then xx = "-"
            yy = yy & xx

        Next
        vdat = yy

        xx = "" : yy = ""
        ' Same slash-to-hyphen copy for the establishment code, kept in var111.
        For n = 1 To Len(var1)
            xx = Mid(var1, n, 1)
            If xx = "/" Then xx = "-"
            yy = yy & xx
        Next
        var111 = yy

        ' FEnvoi is shown without blocking, so its labels act as a progress display while the
        ' uploads run.
        FEnvoi.Show()
        FEnvoi.Text = "Envoi des données au site "
        FEnvoi.Label1.Text = "Envoi des données au site "
        FEnvoi.Label3.Text = Today
        Dim V10 As String = ""
        ' Takes characters 1-2, 4-5 and 9-10 of the date text. When the text is in dd/MM/yyyy
        ' form, this gives day, month and a two-digit year joined by hyphens. The result is the
        ' date part of all three file names.
        V10 = Mid(Today, 1, 2) & "-" & Mid(Today, 4, 2) & "-" & Mid(Today, 9, 2)

        vfich = "A-" & V10 & "-" & codetablis1 & ".csv"
        fich10 = ""
        fich10 = vfich

        ' The file is opened for overwrite, so a second run on the same day replaces the rows
        ' already written, and the whole file is uploaded again.
        fnc = My.Computer.FileSystem.OpenTextFileWriter(Application.StartupPath & "\" & vfich, False)
        ' Finally closes the writer even if the query fails, so the file is released before
        ' ReadAllBytes reopens it for upload.
        Try

        xx = ""
        nbre = 0
        sql = "select * from Achat "

        ' Clearing the shared DataSet stops Fill from adding these rows after rows left by an
        ' earlier call.
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Achat")
        dtt = dts.Tables("Achat")
        nb = dtt.Rows.Count
        xx = ""
        For k = 0 To nb - 1
            ' Joins columns 1 through 39 with semicolons. Column index 0 is not written, and no
            ' header line is produced.
            For j = 1 To 39
                If j = 1 Then xx = dtt.Rows(k).Item(j)
                If j > 1 Then xx = xx & ";" & dtt.Rows(k).Item(j)

            Next
            fnc.WriteLine(xx)

        Next
        Finally
            fnc.Close()
        End Try
        Dim Fviter As String
        Dim fichEnvoi As String
        fich3 = vfich
        fichG = ""
        fichG = vfich

        fich2 = fich3


        fichEnvoi = "A-" & V10 & "-" & codetablis1 & ".csv"
        Fviter = Application.StartupPath & "\" & fichEnvoi

        fich_ftp = My.Settings.FtpGRT & codetablis1 & "/"
        rcode = Dir(fich_ftp, vbNormal)


        Try
            ' The remote name is the configured base address followed by the same file name as the
            ' local file.
            Dim request As FtpWebRequest = CType(WebRequest.Create(My.Settings.FtpGRT & fichEnvoi), FtpWebRequest)
            request.Credentials = New NetworkCredential(My.Settings.FtpUtilisateur, My.Settings.FtpMotPasse)
            request.Method = WebRequestMethods.Ftp.UploadFile

            'Charging the file to be sent
            Dim bFille() As Byte = IO.File.ReadAllBytes(Fviter)

            'Getting the stream to send the file
            Using strFtpStream As IO.Stream = request.GetRequestStream()
                strFtpStream.Write(bFille, 0, bFille.Length)
                strFtpStream.Close()
            End Using
            ' Set only after the whole byte array has been written to the request stream. Any
            ' exception during the request or the write leaves it False.
            repons = True

        Catch ex As Exception
            repons = False
        End Try
        ' The Achat round reports failure through the repons flag. The later rounds show the
        ' exception message directly instead.
        If Not repons Then MsgBox("Echec de l'envoi du fichier " & fichEnvoi)


        vfich = "V-" & V10 & "-" & codetablis1 & ".csv"
        fich10 = ""
        fich10 = vfich

        ' Second round, for the vente table. It follows the same write, close and upload pattern
        ' with the V- prefix.
        fnc = My.Computer.FileSystem.OpenTextFileWriter(Application.StartupPath & "\" & vfich, False)
        Try

        xx = ""
        nbre = 0

        sql = "select * from vente "

        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "vente")

        dtt = dts.Tables("vente")

        nb = dtt.Rows.Count

        xx = ""
        For K = 0 To nb - 1
            For j = 1 To 39

                If j = 1 Then xx = dtt.Rows(K).Item(j)
                If j > 1 Then xx = xx & ";" & dtt.Rows(K).Item(j)
            Next
            fnc.WriteLine(xx)

        Next
        Finally
            fnc.Close()
        End Try

        fich3 = vfich
        fichG = ""
        fichG = vfich

        fich2 = fich3


        fichEnvoi = "V-" & V10 & "-" & codetablis1 & ".csv"
        Fviter = Application.StartupPath & "\" & fichEnvoi

        FEnvoi.Label1.Text = "Envoi des données au site "
        ' Label3 is cleared here, so the date stays visible only during the first upload.
        FEnvoi.Label3.Text = ""
        Try
            Dim request As FtpWebRequest = CType(WebRequest.Create(My.Settings.FtpGRT & fichEnvoi), FtpWebRequest)
            request.Credentials = New NetworkCredential(My.Settings.FtpUtilisateur, My.Settings.FtpMotPasse)
            request.Method = WebRequestMethods.Ftp.UploadFile

            'Charging the file to be sent
            Dim bFille() As Byte = IO.File.ReadAllBytes(Fviter)

            'Getting the stream to send the file
            Using strFtpStream As IO.Stream = request.GetRequestStream()
                strFtpStream.Write(bFille, 0, bFille.Length)
                strFtpStream.Close()
            End Using

        Catch ex As Exception
            ' A failed upload only shows a message. Execution goes on to the Banque export.
            MsgBox("Echec de l'envoi du fichier " & fichEnvoi & " : " & ex.Message)
        End Try
        '******* banque

        vfich = "B-" & V10 & "-" & codetablis1 & ".csv"
        fich10 = ""
        fich10 = vfich
        ' Third round, for the Banque table. It uses the B- prefix and joins only columns 1
        ' through 25.
        fnc = My.Computer.FileSystem.OpenTextFileWriter(Application.StartupPath & "\" & vfich, False)
        Try

        xx = ""
        nbre = 0
        sql = "select * from Banque "

        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx

        dta.Fill(dts, "Banque")
        dtt = dts.Tables("Banque")
        nb = dtt.Rows.Count
        xx = ""
        For K = 0 To nb - 1

            For j = 1 To 25
                If j = 1 Then xx = dtt.Rows(K).Item(j)
                If j > 1 Then xx = xx & ";" & dtt.Rows(K).Item(j)

            Next
            fnc.WriteLine(xx)

        Next
        Finally
            fnc.Close()
        End Try

        fich3 = vfich
        fichG = ""
        fichG = vfich

        fich2 = fich3


        fichEnvoi = "B-" & V10 & "-" & codetablis1 & ".csv"
        Fviter = Application.StartupPath & "\" & fichEnvoi

        FEnvoi.Label1.Text = "Envoi des données au site "
        FEnvoi.Label3.Text = ""
        Try
            Dim request As FtpWebRequest = CType(WebRequest.Create(My.Settings.FtpGRT & fichEnvoi), FtpWebRequest)
            request.Credentials = New NetworkCredential(My.Settings.FtpUtilisateur, My.Settings.FtpMotPasse)
            request.Method = WebRequestMethods.Ftp.UploadFile

            'Charging the file to be sent
            Dim bFille() As Byte = IO.File.ReadAllBytes(Fviter)

            'Getting the stream to send the file
            Using strFtpStream As IO.Stream = request.GetRequestStream()
                strFtpStream.Write(bFille, 0, bFille.Length)
                strFtpStream.Close()
            End Using

        Catch ex As Exception
            ' This is the last step. The three files remain in the startup folder whether or not
            ' their uploads succeeded.
            MsgBox("Echec de l'envoi du fichier " & fichEnvoi & " : " & ex.Message)
        End Try

    End Sub

End Module
