Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports AxAcroPDFLib
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6
Imports VB = Microsoft.VisualBasic
Imports System.Text
Imports System.Net

Partial Public Class FInitier
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads all of Ejournal, sets Valid to "O" on every row whose DateJ equals xdat2, and writes
    ''' the changed rows back; nb3 and dtt1 are left pointing at this table.
    ''' </summary>
    Sub RempliO()
        sql = "select * from Ejournal order by dateJ"
        dts1.Clear()
        cmd1 = New System.Data.OleDb.OleDbCommand(sql)
        dta1 = New System.Data.OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Ejournal")
        dtt1 = dts1.Tables("Ejournal")
        nb3 = dtt1.Rows.Count
        For j = 0 To nb3 - 1
            If dtt1.Rows(j)("DateJ") = xdat2 Then dtt1.Rows(j)("Valid") = "O"
        Next

        ' The builder derives the UPDATE command from the select, so Ejournal must return a
        ' primary key column for Update to succeed.
        cmdb1 = New System.Data.OleDb.OleDbCommandBuilder(dta1)

        dta1.Update(dts1, "Ejournal")

    End Sub

    ''' <summary>
    ''' Same pattern as RempliO, but on EMensuel, marking rows whose Mois equals moisenv.
    ''' </summary>
    Public Sub rempliOM()
        sql = "select * from EMensuel order by dateJ"
        dts1.Clear()
        cmd1 = New System.Data.OleDb.OleDbCommand(sql)
        dta1 = New System.Data.OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "EMensuel")
        dtt1 = dts1.Tables("EMensuel")
        nb3 = dtt1.Rows.Count
        For j = 0 To nb3 - 1
            If dtt1.Rows(j)("Mois") = moisenv Then dtt1.Rows(j)("Valid") = "O"
        Next

        cmdb1 = New System.Data.OleDb.OleDbCommandBuilder(dta1)

        dta1.Update(dts1, "EMensuel")

    End Sub

    ''' <summary>
    ''' Uploads Bureaux.mdb, read from the current directory, in binary mode; any exception,
    ''' including a missing file, ends in a single message box.
    ''' </summary>
    Sub EnvMdb()
        Try
            Dim Fic_Byte() As Byte
            Dim FTP As Net.FtpWebRequest
            Dim FTP_Ecriture As IO.Stream
            Dim Tranche, i As Integer
            Dim ex As Exception


            fichG = "Bureaux.mdb"
            FTP = Net.FtpWebRequest.Create(New Uri("ftp://ftp.example/Httpdocs/App_Data/" & fichG))                       'Adresse FTP

            FTP.Credentials = New Net.NetworkCredential(My.Settings.FtpUtilisateurMdb, My.Settings.FtpMotPasseMdb) 'Logon/Password
            FTP.Method = Net.WebRequestMethods.Ftp.UploadFile
            FTP.UseBinary = True
            'Connexion/Déconnexion automatique / Connexion Passives / Ne pas utiliser avec UploadStreamRequest


            FTP.UsePassive = False
            'Lecture du fichier à envoyer
            Fic_Byte = IO.File.ReadAllBytes(fichG)
            'Obtention du stream FTP
            FTP_Ecriture = FTP.GetRequestStream()
            Try
                ' Sends the bytes in 1024-byte slices: for 2500 bytes, i takes 0, 1024 and 2048
                ' with slices of 1024, 1024 and 452; when the length is an exact multiple of 1024,
                ' the last pass writes zero bytes.
                For i = 0 To Fic_Byte.Length Step 1024
                    Tranche = Fic_Byte.Length - i
                    If Tranche > 1024 Then Tranche = 1024
                    FTP_Ecriture.Write(Fic_Byte, i, Tranche)
                Next i

            Finally
                ' Runs even if a Write throws, so the request stream is closed either way.
                FTP_Ecriture.Close()
                FTP_Ecriture.Dispose()
            End Try

        Catch ex As Exception
            MsgBox("non envoi!")
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when GetResponse for UrlConnexion completes; any exception, such as an
    ''' unresolved host or a timeout, gives False.
    ''' </summary>
    Public Function IsConnectionAvailable() As Boolean

        Dim objUrl As New System.Uri(My.Settings.UrlConnexion)

        Dim objWebReq As System.Net.WebRequest
        objWebReq = System.Net.WebRequest.Create(objUrl)

        Dim objResp As System.Net.WebResponse

        Try
            objResp = objWebReq.GetResponse()

            objResp.Close()
            objResp = Nothing

            Return True

        Catch ex As Exception

            objResp = Nothing
            objWebReq = Nothing

            Return False
        End Try
    End Function

    ''' <summary>
    ''' Requests a response through a proxy whose credentials come from the settings, shows it in a
    ''' message box, then End terminates the whole application.
    ''' </summary>
    Public Sub verifOC()
        Dim prox As New WebProxy
        Dim listdir As Net.FtpWebRequest
        listdir = Net.WebRequest.Create("203.0.113.10/")
        prox.Address = New Uri("203.0.113.10/")
        prox.Credentials = New NetworkCredential(My.Settings.ProxyUtilisateur, My.Settings.ProxyMotPasse)
        listdir.Proxy = prox

        Dim srListfile As Net.FtpWebResponse
        srListfile = listdir.GetResponse()

        MsgBox(srListfile)

        End

    End Sub

    ''' <summary>
    ''' Only the FTP scheme is accepted, and only the first line of the listing is read; every path
    ''' returns Nothing, so the outcome reaches the user only through message boxes.
    ''' </summary>
    Function GetListNameFiles2(ByVal URI_Server As String, ByVal Login As String, ByVal Password As String) As String()
        Dim uriServeur As Uri = New Uri(URI_Server)

        ' Vérifie si le protocole utilisé est bien FTP
        If uriServeur.Scheme <> Uri.UriSchemeFtp Then
            MsgBox("SERVEUR OCCUPE !!.")
            GetListNameFiles2 = Nothing
            Exit Function
        End If
        Dim reader As StreamReader = Nothing

        Try
            Dim listdir As Net.FtpWebRequest = Net.WebRequest.Create(uriServeur)
            listdir.Method = Net.WebRequestMethods.Ftp.ListDirectory
            ' création des identifiants
            Dim creden As NetworkCredential = New NetworkCredential(Login, Password)
            listdir.Credentials = creden

            ' démarrage de la commande
            Dim srListfile As Net.FtpWebResponse = listdir.GetResponse

            ' création de l'objet chargée de lire la réponse du serveur
            reader = New StreamReader(srListfile.GetResponseStream, System.Text.Encoding.Default)

            Dim chaine As String = ""
            chaine = reader.ReadLine
            ' ReadLine returns Nothing on an empty listing, and Nothing compares equal to "" in
            ' Visual Basic, so that case also shows the message.
            If chaine = "" Then MsgBox("SERVEUR OCCUPE !!")

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If reader IsNot Nothing Then reader.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Compresses file f1 at level 9 into a new archive f2 holding one entry, overwriting f2 if it
    ''' exists, then shows "ok".
    ''' </summary>
    Sub zipfile(ByVal f1, ByVal f2)
        Dim tempbuf As Byte()
        Dim e As ICSharpCode.SharpZipLib.Zip.ZipEntry
        Dim fileHandle As Object
        Dim fs As FileStream
        Dim fichiertozip As Object

        Dim fileoz As String = f2
        Dim outs As New ICSharpCode.SharpZipLib.Zip.ZipOutputStream(File.Create(fileoz))
        Try
        outs.SetLevel(9)
        Dim cpt = 0
        fichiertozip = f1
        fs = File.OpenRead(fichiertozip)

        Try
            ' The upper bound is Length - 1, so the buffer holds exactly Length bytes; a 10-byte
            ' file gives indices 0 to 9.
            ReDim tempbuf(fs.Length - 1)
            fs.Read(tempbuf, 0, tempbuf.Length)
        Finally
            fs.Close()
        End Try

        fileHandle = CreateObject("Scripting.FileSystemObject")
        fileHandle.GetFileName(f1)
        ' GetFileName drops the folder, so the entry is stored under the bare name; for example,
        ' dir\data.mdb becomes data.mdb.
        e = New ICSharpCode.SharpZipLib.Zip.ZipEntry(CStr(fileHandle.GetFileName(f1)))
        outs.PutNextEntry(e)
        outs.Write(tempbuf, 0, tempbuf.Length)
        ' Finish writes the archive's directory; Close in the Finally then closes the file even
        ' when an earlier step fails.
        outs.Finish()
        Finally
            outs.Close()
        End Try
        MsgBox("ok")

    End Sub

    ''' <summary>
    ''' Losing focus to any other window hides this form and brings up FMenu.
    ''' </summary>
    Private Sub FInitier_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Me.Hide()
        My.Forms.FMenu.Show()
    End Sub

    Private Sub FInitier_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

    End Sub

End Class
