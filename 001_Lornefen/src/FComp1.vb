' Renders a report shown in a viewer to a PDF file and emails PDF attachments over SMTP using
' server, port and SSL settings from My.Settings. Loading and each activation fill the tmpD table
' and refresh the report. When EnvCompt is True, activation also starts a timer, and the tick
' counter tm then drives the sequence: it saves the PDF path in fich10 at count 7 and mails that
' same file at count 20. Then it closes the form.
Imports Microsoft.Reporting.WinForms
Imports System.IO
Imports System.Windows.Forms
Imports System.Net.Mail

Public Class FComp1
    ''' <summary>
    ''' Counts timer ticks since activation set it to 1; the tick handler compares it against fixed
    ''' counts.
    ''' </summary>
    Dim tm = 0
    Public Sub Save(ByVal viewer As ReportViewer, ByVal savePath As String)
        Dim mimeType As String = Nothing
        Dim encoding As String = Nothing
        Dim extension As String = Nothing
        Dim streamIds As String() = Nothing
        Dim warnings As Warning() = Nothing
        ' Renders the viewer's local report as PDF bytes in memory; the out arguments only receive
        ' details of that rendering.
        Dim bytes As Byte() = viewer.LocalReport.Render("PDF", "", mimeType, encoding, extension, streamIds, warnings)
        ' FileMode.Create overwrites any existing file at savePath, so repeated runs for the same
        ' name replace the PDF.
        Using fs As New FileStream(savePath, FileMode.Create)
            fs.Write(bytes, 0, bytes.Length)
        End Using
    End Sub

    ''' <summary>
    ''' Mails the file at path fic to the single address ds, with a subject built from xEtablis, and
    ''' hides the form after sending.
    ''' </summary>
    Sub EMail22(ByVal fic, ByVal ds)
        Dim smessages As New MailMessage()
        Dim semail, spass, msubject, mbody As String
        Dim atc As System.Net.Mail.Attachment

        semail = "sender@company.example"
        spass = "YOUR_SMTP_PASSWORD"
        mbody = "Bonjour, Je vous prie de consulter les commissions en pièce-jointe."
        msubject = "Sté: " & xEtablis
        smessages.From = New MailAddress(semail)
        smessages.To.Add(ds)
        smessages.Subject = msubject
        smessages.Body = mbody
        Dim SmtpClnt As New SmtpClient(My.Settings.SmtpServeur)
        SmtpClnt.Port = My.Settings.SmtpPort
        SmtpClnt.EnableSsl = My.Settings.SmtpSsl
        fich1 = fic
        atc = New Attachment(fic)
        smessages.Attachments.Add(atc)

        smessages.SubjectEncoding = System.Text.Encoding.UTF8
        smessages.IsBodyHtml = True
        SmtpClnt.Credentials = System.Net.CredentialCache.DefaultNetworkCredentials
        ' This assignment replaces the default credentials set just above, so the explicit login
        ' is what the server receives.
        SmtpClnt.Credentials = New System.Net.NetworkCredential(semail, spass)
        SmtpClnt.Send(smessages)
        ' Releases the attached PDF, so that the next Save can write it again, and the server's
        ' connection.
        atc.Dispose()
        SmtpClnt.Dispose()
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Mails the file at path qa to one fixed recipient and sends a blind copy to the sender's own
    ''' address.
    ''' </summary>
    Sub email22f(ByVal qa)
        Dim q1 As Object
        q1 = qa
        Dim sFrom As Object = "expediteur"
        Dim sSMTPServer As String = My.Settings.SmtpServeur
        Dim sEMailLogin As String = "expediteur"
        Dim sEMailPWD As String = "YOUR_SMTP_PASSWORD"
        Dim sTo As String = "expediteur@company.example"
        Dim sTo2 As String = "destinataire@mail.example"
        Dim mail As New MailMessage
        Dim smtp As SmtpClient

        Try
            smtp = New SmtpClient(sSMTPServer, My.Settings.SmtpPort)
            smtp.UseDefaultCredentials = False
            smtp.Credentials = New Net.NetworkCredential(sEMailLogin, sEMailPWD)
            smtp.EnableSsl = My.Settings.SmtpSsl
            Dim atc As System.Net.Mail.Attachment

            atc = New Attachment(q1)

            mail.Attachments.Add(atc)
            mail.Attachments.Add(atc)

            mail.SubjectEncoding = System.Text.Encoding.UTF8
            mail.Subject = "Document à consulter"
            mail.BodyEncoding = System.Text.Encoding.UTF8
            mail.Body = "Bonjour," + vbCrLf + "Je vous prie de consulter le document en pièce-jointe." + vbCrLf + "Cordialement." & vbCrLf & sFrom

            mail.From = New MailAddress(sTo)
            mail.To.Add(New MailAddress(sTo2))
            mail.Bcc.Add(New MailAddress(sTo))
            smtp.Send(mail)
            mail.Dispose()
            atc.Dispose()
            smtp.Dispose()

        Catch ex As ApplicationException
            MessageBox.Show(ex.Message)
        Finally
            smtp = Nothing
            Try
                mail.Dispose()
            Catch
            End Try
            mail = Nothing
        End Try

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' tm starts at 1 and rises by one after the checks, so this runs on the seventh tick after
        ' activation. With startup folder C:\App and trimestre T1, it writes C:\App\T1.pdf.
        If tm = 7 Then
            fich10 = Application.StartupPath & "\" & trimestre & ".pdf"
            Save(ReportViewer1, fich10)
        End If
        ' Thirteen ticks after the save, the file is mailed once to each non-empty address,
        ' xEmailC first and then XEmailS.
        If tm = 20 Then
            ' Stopped before the message box, so no tick comes in again at the same count while
            ' it waits.
            Timer1.Stop()
            MsgBox(xEmailC)
            If xEmailC <> "" Then
                EMail22(fich10, xEmailC)
            End If
            If XEmailS <> "" Then
                EMail22(fich10, XEmailS)
                MsgBox("c envoyé")
            End If
            Timer1.Enabled = False
            Timer1.Stop()
            Me.Hide()
            Me.Dispose()
            ' Cleared so a later run cannot reuse this period's file name.
            trimestre = ""
            Me.Close()
        End If
        ' Incremented after both checks, so each count is tested once per tick.
        tm = tm + 1
    End Sub

    Private Sub ReportViewer1_Load(sender As System.Object, e As System.EventArgs) Handles ReportViewer1.Load

    End Sub

    Private Sub FComp1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.tmpDTableAdapter.Fill(Me.ChangeGDataSet.tmpD)
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub FComp1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Refilled on every activation, not just on load, so the report reflects current tmpD rows
        ' before any timed save.
        Me.tmpDTableAdapter.Fill(Me.ChangeGDataSet.tmpD)
        Me.ReportViewer1.RefreshReport()
        If EnvCompt = True Then
            ' Resetting to 1 restarts the count toward the save and send ticks each time the form
            ' is activated with EnvCompt set.
            tm = 1
            Timer1.Enabled = True
            Timer1.Start()
        End If
    End Sub
End Class
