''' <summary>
''' "Télécharger" de FGRT : rapatrie dans le dossier du programme un fichier du dossier FTP où
''' envoiGRT18 dépose les fichiers A-, V- et B- du jour.
''' </summary>
Public Class FDownload

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        FMenu.DownloadFileFTP(Application.StartupPath & "\" & TextBox1.Text, TextBox1.Text, My.Settings.FtpGRT, My.Settings.FtpUtilisateur, My.Settings.FtpMotPasse)
    End Sub
End Class
