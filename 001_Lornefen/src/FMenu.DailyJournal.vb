' Main menu form that emails a quarterly PDF, starts the application, opens the purchase, sale and
' bank screens, and builds the daily journal. The journal button asks for a date and loads the
' currency codes. It empties the tmpachat table and copies that day's Achat and Vente rows into
' it, tagged with the establishment's details. It then writes each currency's daily purchase and
' sale totals into TOTDVJ before showing the totals and journal forms. The methods share
' connection cnx, the datasets dts and dts1, and fields such as xdate and tabDevise. These are
' assigned and reused across calls, so each step depends on what the step before left in them.
Imports System.Text
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports System.Net.Mail
Imports System.Net
Partial Public Class FMenu
    Inherits Form

    ''' <summary>
    ''' Sends one plain-text message to fc with a PDF attachment, through the SMTP server, port and
    ''' SSL flag from My.Settings. fc goes straight into To.Add, so it must be a well-formed address
    ''' string.
    ''' </summary>
    Sub SiftEmail(ByVal fc, ByVal EM)
        'fc : est la fiche adresse client ou/et de la correspond
        'EM : l'adresse email de la correspond ?, du client?
        Dim mymail As New MailMessage()
        Dim EmailText As String
        Dim AdrMail = "envoi@societe.example"
        Dim MotPs As String
        Dim mysmtp As New SmtpClient(EM)
        Dim Subject As String
        Dim dest = xEmailC
        MotPs = "MOT_DE_PASSE_SMTP"
        EmailText = "Bonjour, Je vous prie de consulter les commissions en pièce-jointe."

        Subject = "Sté: " & xEtablis
        mymail.From = New MailAddress(AdrMail)
        '+++++++++++ Saisi le destinatire d'email je vas le chercher en adresse  client 
        mymail.To.Add(fc)
        mymail.Subject = Subject
        mymail.Body = EmailText


        Dim client As New SmtpClient(My.Settings.SmtpServeur)

        ' Port 587 with EnableSsl upgrades the connection with STARTTLS (server, port and SSL from
        ' the settings).
        client.Port = My.Settings.SmtpPort
        client.EnableSsl = My.Settings.SmtpSsl

        ' The attachment is the file named after trimestre in the application's startup folder,
        ' and the path is also kept in fich1. If the file is missing, the Attachment constructor
        ' throws before anything is sent.
        FichTR = Application.StartupPath & "\" & trimestre & ".pdf"

        fich1 = FichTR
        Dim ATTACH As New System.Net.Mail.Attachment(CStr(FichTR))
        mymail.Attachments.Add(ATTACH)
        mymail.SubjectEncoding = System.Text.Encoding.UTF8
        mymail.IsBodyHtml = False
        client.Credentials = CredentialCache.DefaultNetworkCredentials
        ' This assignment replaces the default network credentials set just above, so the server
        ' sees the sender account's login.
        client.Credentials = New System.Net.NetworkCredential(AdrMail, MotPs)
        ' Send errors are passed on to the caller, so it can tell whether the email went out.
        Try


            client.Send(mymail)

        Catch ex As Exception
            Throw
        Finally
            ' Disposing the message also releases the attachment's file handle, and the client is
            ' disposed whether or not Send succeeded.
            mymail.Dispose()
            client.Dispose()
        End Try

    End Sub

    Private Sub FMenu_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        deconnect()
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Numcircul = 0
        crd1 = 586
        crd2 = 10

        ' Any failure in connecting or initialising is swallowed, and the menu still opens with
        ' whatever state was set before the error.
        Try
            connect17()
            Etab()
            Defaut()
            inifmenu()

        Catch ex As Exception
            FInitier.Hide()
            FPtpt.Hide()
            Show()

        End Try
        ' Runs on both the success and failure paths, so xdate always starts as today and the
        ' startup forms are hidden.
        xdate = Today
        FInitier.Hide()
        FPtpt.Hide()
        Show()
    End Sub

    Private Sub PQuit_Click(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles PQuit.Click
        ' envoiGRT18 runs before Quitter, so it runs while the application is still open.
        envoiGRT18()

        Quitter()
    End Sub

    Private Sub Bsociete_Click(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles Bsociete.Click
        FEtablis.Show()
    End Sub

    Private Sub BAchat_Click(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles BAchat.Click
        passG = True
        FVente.Hide()
        FAchat.Show()
    End Sub

    Private Sub BVente_Click(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles BVente.Click
        passG = True
        ' tmpA runs before the sales form is shown, as it does for the bank and journal buttons.
        tmpA()
        FAchat.Hide()
        FVente.Show()

    End Sub

    Private Sub BBanque_Click(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles BBanque.Click
        passG = True

        ' Etab is called again here so FBank opens after the establishment data is reloaded.
        Etab()
        tmpA()
        FAchat.Hide()
        FVente.Hide()
        FBank.Show()
    End Sub

    Private Sub BJournal_Click(ByVal sender As System.Object, ByVal e As _
     System.EventArgs) Handles BJournal.Click
        Dim dat As String
        Dim i, j As Integer
        Dim nb0 As Integer
        dat = InputBox("Date du journal: ", "Journal", CStr(Today))
        ' Cancel and an empty answer both return "" and leave. Text that is not a date also
        ' leaves.
        If dat = "" Then Exit Sub
        If Not IsDate(dat) Then Exit Sub
        xdate = DateValue(dat)

        ' Form1_Load sets these to 586 and 10, and the journal switches them to 562 and 12 before
        ' its forms open.
        crd1 = 562
        crd2 = 12
        'remplir TOTDevJR table TOTDVJ
        ' idée: bufferisé les mouvement dans la table tmpachat après 
        ' les ventes et enfin calcule le total par jour
        ' remplir la table definitif Achat et Vente 
        sql = "select * from Devise order by ordre "
        ' dts is shared by every query here, so it is cleared before each Fill to keep earlier
        ' tables and rows out of the next result.
        dts.Clear()

        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Devise")
        dtt = dts.Tables("Devise")
        n1 = dtt.Rows.Count
        ' Devise must hold at least 17 rows, or this indexing throws.
        For i = 0 To 16
            ' tabDevise(i) receives the Code of the i-th currency in Devise's ordre sequence.
            ' Index i is later matched against each movement's ordre.
            tabDevise(i) = dtt.Rows(i)("Code")
        Next

        Etab()
        tmpA()

        sql = "select * from tmpachat order by Heure"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "tmpachat")
        dtt1 = dts1.Tables("tmpachat")
        nb1 = dtt1.Rows.Count
        ' Each row is only marked Deleted here; the Update below sends the DELETE statements. The
        ' command builder can generate them only if the tmpachat query returns a key column.
        For i = 0 To nb1 - 1
            'vider la table tmpachat des anciens enregistrements 
            dtt1.Rows(i).Delete()

        Next
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "tmpachat") 'sauvegarder la table

        'REMPLIR TEMPORAIREMENT LA TABLE TMPACHAT AVEC LES ACHATS
        sql = "select * from Achat where  CDate(DateO)= ?"
        dts.Clear()
        cmd = New OleDbCommand(sql)
        ' Formatting xdate as text and reading it back with CDate keeps only the date part. CDate
        ' parses the text using the current culture.
        cmd.Parameters.Add("@DateO", OleDbType.Date).Value = CDate(Format(xdate, "dd/MM/yyyy"))
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Achat")
        dtt = dts.Tables("Achat")
        nb = dtt.Rows.Count
        dat = ""
        nb0 = 0
        If nb > 0 Then nb0 = dtt.Rows(0)("Numborderau")
        For i = 0 To nb - 1
            dtr1 = dts1.Tables("tmpachat").NewRow
            dtr1("DateO") = xdate
            dtr1("Heure") = dtt.Rows(i)("Heure")
            dtr1("NatureDevise") = dtt.Rows(i)("NatureDevise")
            dtr1("MontantAcheté") = dtt.Rows(i)("MontantAcheté")
            dtr1("CoursAppliqué") = dtt.Rows(i)("CoursAppliqué")
            dtr1("ContreValDH") = dtt.Rows(i)("ContreValDH")
            dtr1("Numborderau") = dtt.Rows(i)("Numborderau")
            dtr1("NumBT") = dtt.Rows(i)("NumBT")
            nb0 = nb0 + 1
            dtr1("Ordre") = dtt.Rows(i)("Ordre")
            dtr1("CodeD") = dtt.Rows(i)("CodeD")
            dtr1("Client") = dtt.Rows(i)("Client")
            dtr1("Pièce") = dtt.Rows(i)("Pièce")
            dtr1("Cédants") = dtt.Rows(i)("Cédants")

            ' Every row carries the establishment's identity fields, so a consumer of tmpachat
            ' finds the header data on each movement.
            dtr1("NomEtab") = xEtablis
            dtr1("AdressEtab") = AdressEtab
            dtr1("NumAutorise") = codEtablis
            dtr1("VilleEtab") = xvilleE
            dtr1("Tél") = xTel
            dtr1("Fax") = xFax
            dtr1("RC") = xRC
            dtr1("IF") = xIF
            dtr1("ICE") = xICE
            dtr1("CNSS") = xCNSS
            dtr1("patente") = xPatente
            dtr1("Compte") = xCompte
            dtr1("Capital") = XCapital
            dts1.Tables("tmpachat").Rows.Add(dtr1)
        Next

        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "tmpachat")
        ' Sale rows fill MontantVendu instead of MontantAcheté, so each tmpachat row holds only
        ' one of the two amounts, and the other stays DBNull.
        sql = "select * from vente  where CDate(DateO)= ?"
        dts.Clear()

        cmd = New OleDbCommand(sql)
        cmd.Parameters.Add("@DateO", OleDbType.Date).Value = CDate(Format(xdate, "dd/MM/yyyy"))
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "vente")
        dtt = dts.Tables("vente")
        nb = dtt.Rows.Count
        For i = 0 To nb - 1
            dtr1 = dts1.Tables("tmpachat").NewRow
            dtr1("DateO") = xdate
            dtr1("Heure") = dtt.Rows(i)("Heure")
            dtr1("NatureDevise") = dtt.Rows(i)("NatureDevise")
            dtr1("MontantVendu") = dtt.Rows(i)("MontantVendu")
            dtr1("CoursAppliqué") = dtt.Rows(i)("CoursAppliqué")
            dtr1("ContreValDH") = dtt.Rows(i)("ContreValDH")
            dtr1("Numborderau") = dtt.Rows(i)("Numborderau")
            dtr1("NumBT") = dtt.Rows(i)("NumBT")
            dtr1("Ordre") = dtt.Rows(i)("Ordre")
            dtr1("CodeD") = dtt.Rows(i)("CodeD")
            dtr1("Client") = dtt.Rows(i)("Client")
            dtr1("Cédants") = dtt.Rows(i)("Cédants")
            dtr1("Pièce") = dtt.Rows(i)("Pièce")
            dtr1("NomEtab") = xEtablis
            dtr1("AdressEtab") = AdressEtab
            dtr1("NumAutorise") = codEtablis
            dtr1("VilleEtab") = xvilleE
            dtr1("Tél") = xTel
            dtr1("Fax") = xFax
            dtr1("RC") = xRC
            dtr1("IF") = xIF
            dtr1("ICE") = xICE
            dtr1("CNSS") = xCNSS
            dtr1("patente") = xPatente
            dtr1("Compte") = xCompte
            dtr1("Capital") = XCapital
            dts1.Tables("tmpachat").Rows.Add(dtr1)
        Next
        cmdb1 = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "tmpachat")

        ' After the Updates, the deleted rows have been accepted away, so this count covers only
        ' the day's purchases and sales just added.
        nb = dtt1.Rows.Count
        xmontantAch = 0
        xmontantVent = 0
        If nb > 0 Then
            'on calcule le total par jour par devise et remplir
            ' la table TOTDVJ
            sql = "select * from TOTDVJ order by ordre "
            dts.Clear()
            cmd = New OleDbCommand(sql)
            dta = New OleDbDataAdapter(cmd)
            cmd.Connection = cnx
            dta.Fill(dts, "TOTDVJ")
            dtt = dts.Tables("TOTDVJ")
            i = 0 ' l ordre de la devise
            ' For each of the 17 currency orders, all movements with that ordre are summed. For
            ' example, purchases of 100 and 50 and a sale of 20 under ordre 3 give AchatJ 150 and
            ' VenteJ 20 on TOTDVJ row 3. TOTDVJ row i is taken to be currency i, so that table
            ' needs at least 17 rows in ordre sequence.
            For i = 0 To 16
                xdevise = tabDevise(i)
                xordre = i
                xmontantAch = 0
                xmontantVent = 0
                rownum = i
                For j = 0 To nb - 1
                    If dtt1.Rows(j)("ordre") = i Then
                        If Not IsDBNull(dtt1.Rows(j)("MontantAcheté")) Then xmontantAch = xmontantAch + dtt1.Rows(j)("MontantAcheté")
                        If Not IsDBNull(dtt1.Rows(j)("MontantVendu")) Then xmontantVent = xmontantVent + dtt1.Rows(j)("MontantVendu")
                    End If
                Next
                ' Zeroing first clears totals left from an earlier run for any currency that has
                ' no movement on this date.
                dtt.Rows(i)("AchatJ") = 0
                dtt.Rows(i)("VenteJ") = 0
                If xmontantAch > 0 Or xmontantVent > 0 Then
                    dtt.Rows(i)("AchatJ") = xmontantAch
                    dtt.Rows(i)("VenteJ") = xmontantVent
                End If
                ' Each currency's row is saved as soon as it is computed. When the day has no
                ' movements at all, this whole block is skipped and TOTDVJ keeps its earlier
                ' values.
                cmdb = New OleDbCommandBuilder(dta)
                dta.Update(dts, "TOTDVJ")
            Next
        End If
        ' totJrln runs only after TOTDVJ has been written, and before the totals and journal forms
        ' are shown.
        totJrln()
        FtotJ.Show()
        FJournal.Show()
    End Sub


End Class
