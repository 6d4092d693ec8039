Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Threading
Imports System.Net.Sockets
Imports System.Threading.Tasks


Imports ICSharpCode.SharpZipLib.Zip
Partial Public Class FInitier
    Inherits System.Windows.Forms.Form


    Sub suitnv()

    End Sub
    Private Sub client_uploadCompleted(sender As Object, e As UploadFileCompletedEventArgs)

    End Sub
    Private Function bworker()

    End Function
    Shared Function DelayA(delay1 As TimeSpan) As Task
        Dim tache As Task = Task.Delay(delay1)
        Return tache
    End Function
    Shared Function Delay(millisecondsDelay As Integer) As Task

    End Function

    Public Sub bworker_dowork(fic, EV)
        fichG = ""
        fichG = fic
        fich2 = fic
        envoiA = 2

        ValEnvoi = True
        xURLOC = My.Settings.FtpEnvoi

        Try

            ' Upload the file  
            Dim request As FtpWebRequest = DirectCast(WebRequest.Create(New Uri(xURLOC & fichG)), FtpWebRequest)
            'Affecte le nom d'utilisateur et le mot de passe à l'objet request
            request.Credentials = New NetworkCredential(My.Settings.FtpUtilisateur, My.Settings.FtpMotPasse)
            request.Method = WebRequestMethods.Ftp.UploadFile
            request.UseBinary = True
            request.UsePassive = False
            request.Timeout = 100000


            ' Copy the contents of the file to the request stream.  
            Dim fileContents As Byte() = System.IO.File.ReadAllBytes(fichG)

            Using requestStream As Stream = request.GetRequestStream()

            Dim taille_envoi As Int32

            Dim offset As Integer
            Dim taille_a_envoyer As Integer
            taille_a_envoyer = fileContents.Length
            For offset = 0 To fileContents.Length Step 1024
                taille_envoi = Math.Min(1024, fileContents.Length - offset)
                requestStream.Write(fileContents, offset, taille_envoi)
                FEnvoi.PBar1.Value = Math.Min(FEnvoi.PBar1.Value + 10, FEnvoi.PBar1.Maximum)
                If taille_envoi > 1024 Then
                    taille_envoi = 0
                End If
            Next offset

            requestStream.Close()
            End Using
            ValEnvoi = True

        Catch ex As Exception
            ValEnvoi = False
        End Try
    End Sub
    Sub recuperJour()

    End Sub
    Private Sub FTPDownloadFileCSV()
        Dim data As Byte()

        ' Create a new WebClient object
        Dim client As New Net.WebClient()

        client.Credentials = New System.Net.NetworkCredential(My.Settings.FtpUtilisateur2, My.Settings.FtpMotPasse2)
        ' Make the FTP request and file transfer here - note that the FTP path needs to be correct
        data = client.DownloadData("ftp://203.0.113.10/" & "A-07-09-21-11-00482-0000-0480-13.csv")
        Try

            ' Create a file stream to your destination and open the file.
            Dim vFichier As System.IO.FileStream
            vFichier = System.IO.File.Create(My.Settings.FtpUtilisateur2, CInt(My.Settings.FtpMotPasse2))

            ' Now write the data from the server to the destination and save the file.
            vFichier.Write(data, 0, data.Length)
            vFichier.Close()
            MsgBox("ooookkk")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        MessageBox.Show("Traitement terminé")
    End Sub
    Sub recupJ()
        fichG = ""

        Dim rep_local As String = ""
        ValEnvoi = True
        ' URL of request resource and source directory.  
        Dim requestUrl As String = "A-07-09-21-11-00482-0000-0480-13.csv"
        Dim SourcePath As String = "ftp://203.0.113.10/A-07-09-21-11-00482-0000-0480-13.csv"
        ' Request object with request url.  
        Dim request As FtpWebRequest = DirectCast(WebRequest.Create(SourcePath), FtpWebRequest)
        ' Pass the credentials.  
        request.Credentials = New NetworkCredential(My.Settings.FtpUtilisateur2, My.Settings.FtpMotPasse2)
        'Affecte l'indice KeepAlive à False pour ne pas laisser 
        'la connexion ftp inactive indéfiniment au delà du timeout (60000=1 min)
        request.KeepAlive = False
        request.UseBinary = False
        'Affecte à l'indice Method, la valeur "RETR" de la commande FTP pour télécharger le fichier
        request.Method = "RETR"
        Dim rep_DEST As String = "D:\A-07-0-21-11-00482-0000-0480-13.csv"
        Using resp As FtpWebResponse = DirectCast(request.GetResponse, FtpWebResponse)
            Using ftpStream As Stream = resp.GetResponseStream
                ' garantit la fermeture même avec erreur
                Using localFileStream As New FileStream(rep_DEST, FileMode.Create)
                    Dim byteBuffer(2047) As Byte
                    Dim bytesRead As Integer = 0


                    Do
                        bytesRead = ftpStream.Read(byteBuffer, 0, byteBuffer.Length)
                        localFileStream.Write(byteBuffer, 0, bytesRead)
                    Loop Until bytesRead = 0
                    ftpStream.Close()
                    localFileStream.Flush()
                    localFileStream.Close()
                End Using
                ftpStream.Close()
            End Using
            resp.Close()
        End Using

        MsgBox(" c bon")
    End Sub
    Public Function GetListNameFiles1(ByVal URI_Server As String, ByVal Login As String, ByVal Password As String) As String()
        Dim nameFiles() As String
        Dim lineActif As String
        Dim reader As StreamReader = Nothing
        Dim myUri As New Uri(URI_Server)

        ' Vérifie le début de URI ftp://
        If myUri.Scheme <> Uri.UriSchemeFtp Then
            MsgBox("L'URI du serveur est invalide.")
            Return Nothing
        End If

        Try
            ' Initialise une requète pour l'URI spécifié
            Dim requestDir As FtpWebRequest = DirectCast(WebRequest.Create(myUri), FtpWebRequest)

            ' Méthode de requète NLST
            requestDir.Method = WebRequestMethods.Ftp.ListDirectory

            Dim networkcredential = New NetworkCredential(Login, Password)

            ' Login sur le serveur.
            requestDir.Credentials = networkcredential

            ' Obtient la réponse de ça requète.
            Dim repDir As FtpWebResponse = DirectCast(requestDir.GetResponse(), FtpWebResponse)

            ' Lis le flux renvoyé par la requète.
            reader = New StreamReader(repDir.GetResponseStream(), System.Text.Encoding.Default)

            lineActif = reader.ReadLine()

            While lineActif IsNot Nothing
                If lineActif.EndsWith(".csv", StringComparison.OrdinalIgnoreCase) Then

                    If nameFiles Is Nothing Then
                        ReDim Preserve nameFiles(0)
                    Else
                        ReDim Preserve nameFiles(nameFiles.Length)
                    End If
                    nameFiles(nameFiles.Length - 1) = lineActif
                End If
                lineActif = reader.ReadLine()

            End While

            repDir.Close()
            Return nameFiles
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If reader IsNot Nothing Then
                reader.Close()
            End If
        End Try
    End Function

End Class
