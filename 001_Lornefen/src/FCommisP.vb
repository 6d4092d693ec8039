Imports System.Net.Mail
Public Class FCommisP
    Dim tm = 0
    Sub Save(ByVal viewer As Microsoft.Reporting.WinForms.ReportViewer, _
  ByVal savePath As String)
        ' A render or file error is skipped here, and the file it leaves (cut to nothing, or the
        ' earlier PDF) is then removed where it can be, so that no empty or earlier PDF is mailed
        ' as this one: EMail22 and Timer2_Tick mail only a file that exists.
        On Error Resume Next
        Dim bytes As Byte() = viewer.LocalReport.Render( _
       "PDF", "", Nothing, vbNullString, vbNullString, Nothing, Nothing)

        ' FileMode.Create overwrites an earlier PDF of the same name, so re-running a period
        ' replaces its file.
        Dim fileStream As New System.IO.FileStream(savePath, IO.FileMode.Create)
        fileStream.Write(bytes, 0, bytes.Length)
        fileStream.Dispose()
        If Err.Number <> 0 Then IO.File.Delete(savePath)
    End Sub

    Private Sub FCommisP_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Shown
        Me.tmpDTableAdapter.Fill(Me.ChangeGDataSet.tmpD)

        Me.ReportViewer1.RefreshReport()
        ' Reset so EnvoiDork reflects only the sends of this activation.
        EnvoiDork = False
        ' Shown too: Mono raises no Activated for a form shown from another form's Load, where
        ' Windows activates it at once.
        ' Activated fires each time the form regains focus, so each activation refills the data,
        ' resets tm and restarts one send cycle. Only one of the two timers runs.
        If EnvCompt = True Then
            tm = 1
            Timer1.Enabled = True

            Timer1.Start()
            Timer2.Enabled = False
        End If
        If EnvCompt = False Then
            tm = 1
            Timer2.Enabled = True
            Timer1.Enabled = False
            Timer2.Start()
        End If
    End Sub

    Private Sub FCommisP_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate

    End Sub

    Private Sub FCommisP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.tmpDTableAdapter.Fill(Me.ChangeGDataSet.tmpD)

        Me.ReportViewer1.RefreshReport()

    End Sub
    Sub EMail222(ByVal fic)
        ' Emailer la pièce-jointe     
        Dim mess As New MailMessage()

        Dim idUtilisAuSmtp As String = "mailer@sender.example"
        Dim MotPasse As String = "SMTP_PASSWORD"

        Dim xEmailC = XEmailS

        Dim dest As String = "Bonjour, Je vous prie de consulter les commissions en pièce-jointe."
        Dim sujet As String = "Sté: " & xEtablis

        mess.From = New MailAddress(idUtilisAuSmtp)
        mess.To.Add(xEmailC)

        ' Envoi de message
        mess.Subject = sujet
        mess.Body = dest

        Dim leserveurSMTP As New SmtpClient(My.Settings.SmtpServeur)
        leserveurSMTP.Port = My.Settings.SmtpPort
        leserveurSMTP.EnableSsl = My.Settings.SmtpSsl

        fich1 = fic
        Dim att1 As New System.Net.Mail.Attachment(CType(fich1, String))
        mess.Attachments.Add(att1)


        mess.SubjectEncoding = (System.Text.Encoding.UTF8)
        mess.IsBodyHtml = (True)
         
        leserveurSMTP.Credentials = System.Net.CredentialCache.DefaultNetworkCredentials
        leserveurSMTP.Credentials = New System.Net.NetworkCredential(idUtilisAuSmtp, MotPasse)
        Try
            leserveurSMTP.Send(mess)
            EnvoiDork = True
        Catch ex As Exception
            EnvoiDork = False
        End Try
        ' Releases the attached PDF, so that the next cycle's Save can write it again, and the
        ' server's connection.
        att1.Dispose()
        leserveurSMTP.Dispose()

    End Sub
    ''' <summary>
    ''' The attachment path is rebuilt from trimestre, not taken from fic, so trimestre must be set
    ''' before calling.
    ''' </summary>
    Sub EMail22(ByVal fic, ByVal xEmailC)
        ' Emailer la pièce-jointe     
        Dim mess As New MailMessage()
        Dim idUtilisAuSmtp As String = "software@sender.example"

        Dim MotPasse As String = "SMTP_PASSWORD"

        Dim dest As String = "Bonjour, Je vous prie de consulter les commissions en pièce-jointe."
        Dim sujet As String = "Sté: " & xEtablis

        mess.From = New MailAddress(idUtilisAuSmtp)
        mess.To.Add(xEmailC)

        ' Envoi de message
        mess.Subject = sujet
        mess.Body = dest

        Dim leserveurSMTP As New SmtpClient(My.Settings.SmtpServeur)
        leserveurSMTP.Port = My.Settings.SmtpPort
        leserveurSMTP.EnableSsl = My.Settings.SmtpSsl

        FichTR = Application.StartupPath & "\" & trimestre & ".pdf"
        Dim fichTrouve As String
        fichTrouve = Dir(FichTR, vbNormal)
        ' Dir returns an empty string when the file is absent. Then nothing is sent and EnvoiDork
        ' keeps its value.
        If fichTrouve <> "" Then
            fich1 = FichTR
            Dim att1 As New Attachment(FichTR)
            mess.Attachments.Add(att1)


            mess.SubjectEncoding = (System.Text.Encoding.UTF8)
            mess.IsBodyHtml = (False)

            leserveurSMTP.Credentials = System.Net.CredentialCache.DefaultNetworkCredentials
            leserveurSMTP.Credentials = New System.Net.NetworkCredential(idUtilisAuSmtp, MotPasse)
            Try
                ' Both outcomes stop Timer1. When it is called twice in one tick, EnvoiDork ends
                ' up holding the second send's result.
                leserveurSMTP.Send(mess)
                EnvoiDork = True
                Timer1.Stop()
                Timer1.Enabled = False
                PassEnvoiG = True

            Catch ex As Exception
                EnvoiDork = False
                Timer1.Stop()
                Timer1.Enabled = False
            End Try
            att1.Dispose()
            leserveurSMTP.Dispose()
        End If
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If tm = 1 Then Timer1.Start()
        ' Saving waits until the seventh tick, leaving time for the refresh started in Activated.
        If tm = 7 Then
            ' Without a quarter name the file is commisG.pdf.
            If trimestre = "" Then trimestre = "commisG"
            FichTR = Application.StartupPath & "\" & trimestre & ".pdf"
            fich1 = FichTR
            Save(ReportViewer1, fich1)
            ' An address left empty in Defaut is skipped, as on the 20th tick.
            If xEmailC <> "" Then EMail22(FichTR, xEmailC)
            If XEmailS <> "" Then EMail22(FichTR, XEmailS)
        End If
        If tm >= 15 Then
            Timer1.Stop()
            Timer1.Enabled = False
            trimestre = ""
        End If
        If tm = 20 Then
            If Mid(trimestre, 1, 9) <> "Trimestre4" Then
                If xEmailC <> "" Then EMail22(fich10, xEmailC)
                If XEmailS <> "" Then EMail22(fich10, XEmailS)

            End If

            Timer1.Enabled = False
            Timer1.Stop()
            trimestre = ""
        End If
        tm = tm + 1
    End Sub

    Private Sub ReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        If tm = 1 Then Timer2.Start()
        ' Month minus one gives 0 to 11, and each group of three is one quarter. For example,
        ' month 3 gives 2, which is quarter 1, and month 10 gives 9, which is quarter 4.
        Select Case Month(xdat1) - 1
            Case 0, 1, 2
                xmois = 1
            Case 3, 4, 5
                xmois = 2
            Case 6, 7, 8
                xmois = 3
            Case 9, 10, 11
                xmois = 4
        End Select
        Select Case Month(xdat2) - 1
            Case 0, 1, 2
                xmois1 = 1
            Case 3, 4, 5
                xmois1 = 2
            Case 6, 7, 8
                xmois1 = 3
            Case 9, 10, 11
                xmois1 = 4
        End Select

        If tm = 7 Then
            ' With xdat1 in month 2 and xdat2 in month 5, the name is "Trimestre1-2-" followed by
            ' the year of xdat1.
            trimestre = "Trimestre" & xmois & "-" & xmois1 & "-" & Year(xdat1)
            fich1 = Application.StartupPath & "\" & trimestre & ".pdf"

            Save(ReportViewer1, fich1)
            If XEmailS <> "" And Dir(fich1) <> "" Then EMail222(fich1)
        End If
        If tm = 10 Then

            Timer2.Stop()
            Timer2.Enabled = False
            trimestre = ""
        End If
        tm = tm + 1
    End Sub
End Class
