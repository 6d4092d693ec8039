Imports System.IO
Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports System
Imports System.Drawing.Printing
Imports System.Net
Imports ICSharpCode.SharpZipLib.Zip
Imports ICSharpCode.SharpZipLib.Core

Partial Public Class FInitier
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Uploads cheminSource to urlDestination. An empty identifiant sets no credentials, so
    ''' FtpWebRequest falls back to its own default login. Exceptions other than the three caught
    ''' types reach the caller.
    ''' </summary>
    Private Sub uploadFichier(ByVal cheminSource As String, ByVal urlDestination As String, ByVal identifiant As String, ByVal motDePasse As String)
        ' New Uri throws UriFormatException for a relative or malformed path, and this line runs
        ' before the Try.
        Dim ficSource As Uri = New Uri(cheminSource)
        Dim ficDest As Uri = New Uri(urlDestination)


        ' Both scheme checks return before any connection is opened, so a bad path never reaches
        ' the server.
        If ficSource.Scheme <> Uri.UriSchemeFile Then
            MsgBox("Le chemin du fichier local n'est pas valide !")
            Return
        End If
        If ficDest.Scheme <> Uri.UriSchemeFtp Then
            MsgBox("Le chemin du fichier sur le serveur FTP n'est pas valide !")
            Return
        End If


        ' Stocke le stream du ficher à uploader
        Dim strmFichier As Stream = Nothing
        ' Stocke le stream du fichier local
        Dim ficLocal As FileStream = Nothing
        ' Stocke la réponse du serveur FTP
        Dim reponse As System.Net.FtpWebResponse = Nothing

        ' Dans un bloc try, sinon cela plante directement
        Try
            ' On créé l'objet requête à partir de l'Uri
            Dim requete As System.Net.FtpWebRequest = System.Net.WebRequest.Create(urlDestination)

            ' Si on a un identifiant
            If identifiant.Length <> 0 Then
                ' On créé un objet Network Credential avec l'identifiant et le mot de passe
                Dim infosConnexion As New System.Net.NetworkCredential(identifiant, motDePasse)

                ' On les donne à la requete
                requete.Credentials = infosConnexion
            End If


            ' Type de requete : on upload un !
            requete.Method = System.Net.WebRequestMethods.Ftp.UploadFile

            ' Par défaut utilise proxy == true
            ' et le proxy ne connaît pas le serveur FTP
            ' d'où l'erreur : Le nom distant n'a pu être résolu
            ' On force donc à ne pas utiliser de proxy
            requete.Proxy = Nothing

            ' On ouvre le flux vers le serveur
            strmFichier = requete.GetRequestStream

            ' On ouvre le stream du fichier à lire
            ficLocal = file.Open(cheminSource, FileMode.Open)

            ' Buffer et compteur d'octets lus
            Dim buffer(1024) As Byte
            ' buffer(1024) gives the upper bound, so the buffer holds 1025 bytes.
            Dim nbLus As Integer

            ' Tant que le fichier n'est pas fini
            Do While True
                ' On le lit et le stocke dans le buffer
                nbLus = ficLocal.Read(buffer, 0, buffer.Length)
                ' Read returns 0 only at end of file. A shorter non-zero count can still occur, so
                ' only nbLus bytes are written.
                If nbLus = 0 Then Exit Do
                ' On copie ce buffer sur le serveur distant
                strmFichier.Write(buffer, 0, nbLus)
            Loop

            ' On ferme le flux vers le serveur distant
            strmFichier.Close()

            ' On récupère la réponse (pas besoin de ça, mais faut le faire)
            reponse = requete.GetResponse

            ' This line is reached only after GetResponse returned without throwing.
            MsgBox("Upload terminé.")

        Catch e As System.UriFormatException
            ' Erreur avec l'Uri
            MessageBox.Show(e.Message)
        Catch ex As System.Net.WebException
            ' Erreur avec FTP
            MessageBox.Show(ex.Message)
        Catch exc As System.IO.IOException
            ' Erreur avec la lecture du fichier
            MessageBox.Show(exc.Message)
        Finally
            ' Ici, que ca plante ou non, on ferme tout ce qu'on a ouvert
            If reponse IsNot Nothing Then
                reponse.Close()
            End If
            If ficLocal IsNot Nothing Then
                ficLocal.Close()
            End If
            If strmFichier IsNot Nothing Then
                strmFichier.Close()
            End If
        End Try

    End Sub

End Class
