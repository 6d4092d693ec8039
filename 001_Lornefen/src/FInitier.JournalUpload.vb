' Sends daily journal files over FTP and alternates a blinking control pair with two timers. finEv
' checks the server directory and reads Ejournal. It collects into tab1, from index 1, the dates
' of unvalidated rows older than today, clears the startup folder's CSV files, and for each date
' calls JourCSV and then EnvoiFGrt(fich10). EnvoiFGrt shares ValEnvoi with finEv to report
' failure. client_ProgressChanged moves FEnvoi.PBar1 while the asynchronous upload runs. envoiM
' scans Emensuel the same way for pending months.
Imports System.Threading
Imports System.Net
Imports System.Net.Mail


Partial Public Class FInitier
    Inherits System.Windows.Forms.Form

    Dim taille As Object
    Dim hsab As Object
    Dim xURL As Object

    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button


    Sub finEv()
        Dim kk As Integer
        Dim bak As String

        Try
            ' The directory request is only a probe: a WebException is written to the console, any
            ' other failure shows a message, and the routine continues in both cases.
            Dim request As System.Net.FtpWebRequest = System.Net.WebRequest.Create("ftp://203.0.113.10/2018/")
            Dim response As System.Net.FtpWebResponse = request.GetResponse()
            response.Close()
        Catch e As System.Net.WebException
            System.Console.WriteLine(e.Message)
            If e.Status = System.Net.WebExceptionStatus.ProtocolError Then
                System.Console.WriteLine("Status Code : {0}", CType(e.Response, System.Net.FtpWebResponse).StatusCode)
                System.Console.WriteLine("Status Description : {0}", CType(e.Response, System.Net.FtpWebResponse).StatusDescription)
            End If
        Catch ex As Exception
            MsgBox("Erreur d'Envoi")
        End Try
        'la date doit être antérieure
        kk = 0
        pass = 0
        nActiv = 0

        LaDate = Now().Date

        Ldate.Text = Today
        xdjr = Val(Ldate.Text) - 1 & Mid(Today, 3, 8)
        sql = "select * from Ejournal order by Num"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Ejournal")
        dtt1 = dts1.Tables("Ejournal")
        nb = dtt1.Rows.Count

        ' This replaces the value computed above, so the cutoff is today's date and only days
        ' strictly before today qualify.
        xdjr = Today
        kk = 0
        ' Item 4 is the validation flag and item 2 the journal date; for example, with today the
        ' 10th, rows (8th,"N"), (9th,"O"), (9th,"N") give kk = 2, tab1(1) = 8th, tab1(2) = 9th, in
        ' Num order.
        For r = 0 To nb - 1
            xvalid = "O"
            xvalid = dtt1.Rows(r).Item(4)
            xdt1 = Today
            xdt1 = dtt1.Rows(r).Item(2)
            If xvalid = "N" And xdt1 < xdjr Then
                kk = kk + 1
                tab1(kk) = xdt1
            End If
        Next

        ' Dir returns an empty string when no CSV matches, so Kill, which raises an error on no
        ' match, runs only when a file exists.
        bak = Dir(Application.StartupPath & "\*.csv")
        If bak <> "" Then Kill(Application.StartupPath & "\*.csv")
        If kk > 0 Then
            ' Set once before the loop; a single EnvoiFGrt failure clears it and the whole batch
            ' is reported as failed.
            ValEnvoi = True
            For mm = 1 To kk
                xdat1 = tab1(1)
                xdat2 = tab1(mm)
                JourCSV(xdat2)
                EnvoiFGrt(fich10)
            Next
        End If
        ' xdat1 holds the first collected date and xdat2 the last one after the loop, so two dates
        ' give the "from ... to" message.
        If kk = 1 And ValEnvoi Then
            MsgBox("Journal du: " & xdat1 & "  Envoyé avec succé !")
        End If
        If kk > 1 And ValEnvoi Then
            MsgBox("Journal du: " & xdat1 & " au: " & xdat2 & "  Envoyés avec succé !")
        End If
        If kk > 0 And Not ValEnvoi Then MsgBox("Erreur d'envoi!")
        ' These flags are 0 while the routine runs and become 1 when it reaches its end.
        nActiv = 1
        pass = 1
    End Sub




    Sub EnvoiFGrt(ByVal Fic1 As Object)
        fich1 = Fic1
        fich3 = Fic1
        ' Removing before adding keeps one subscription per handler across repeated calls.
        RemoveHandler Client.UploadProgressChanged, AddressOf client_ProgressChanged
        RemoveHandler Client.UploadFileCompleted, AddressOf client_uploadCompleted
        AddHandler Client.UploadProgressChanged, AddressOf client_ProgressChanged
        AddHandler Client.UploadFileCompleted, AddressOf client_uploadCompleted
        ' The same file is also written by the STOR request below, so it is sent twice.
        Client.UploadFileAsync(New Uri(xURL), fich3)

        ' The target is xURL followed by the file path as passed in.
        Dim request1 = CType(WebRequest.Create(xURL & fich3), FtpWebRequest)
        request1.Credentials = New NetworkCredential(My.Settings.FtpUtilisateurGrt, My.Settings.FtpMotPasseGrt)

        request1.Method = "STOR"
        Dim xarr As Byte()
        xarr = IO.File.ReadAllBytes(fich3)
        taille = xarr.Length
        ' Only errors from here on jump to fin, which sets ValEnvoi to False for the caller. A
        ' ReadAllBytes error reaches the caller.
        On Error GoTo fin
        Dim ress = request1.GetRequestStream()
        ress.Write(xarr, 0, xarr.Length)
        ress.Close()
        request1.GetResponse().Close()
        Exit Sub
fin:
        ValEnvoi = False
    End Sub

    ''' <summary>
    ''' Also re-attaches both handlers. The percentage comes from raw byte counts; for example,
    ''' 512000 of 1024000 bytes gives 50.
    ''' </summary>
    Private Sub client_ProgressChanged(ByVal sender As Object, ByVal e As System.Net.UploadProgressChangedEventArgs)
        RemoveHandler Client.UploadProgressChanged, AddressOf client_ProgressChanged
        RemoveHandler Client.UploadFileCompleted, AddressOf client_uploadCompleted
        AddHandler Client.UploadProgressChanged, AddressOf client_ProgressChanged
        AddHandler Client.UploadFileCompleted, AddressOf client_uploadCompleted

        Try
            Dim j1 As Double
            Dim i1 As Integer
            Dim j2 As Double
            Dim i2 As Integer
            Dim j3 As Double
            j1 = Double.Parse(e.BytesSent.ToString)
            j2 = j1 / 1024
            i1 = CType(j2, Integer)
            Format(i1, "#0")
            j3 = Double.Parse(e.TotalBytesToSend.ToString)
            j2 = j3 / 1024
            i2 = CType(j2, Integer)
            Format(j3, "#0")

            ' With TotalBytesToSend at 0 the quotient is not finite, parsing its text fails, and
            ' the catch shows the failure message.
            Dim ValPerCent As Double = j1 / j3 * 100
            FEnvoi.PBar1.Value = Int32.Parse((Math.Truncate(ValPerCent)).ToString)
        Catch ex As Exception
            MessageBox.Show("Téléchargement Echoué !")
        End Try
    End Sub

    Sub envoiM()

        sql = "select * from Emensuel order by Num"
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        ' Rows are added to dts1 as it stands; unlike finEv, it is not cleared first.
        dta1.Fill(dts1, "Emensuel")
        dtt1 = dts1.Tables("Emensuel")
        nb = dtt1.Rows.Count

        xvalid = "O"
        nb1 = 0
        For r = 0 To nb - 1
            xvalid = "O"
            ' Item 3 is the flag and item 4 the month number stored in tab1.
            xvalid = dtt1.Rows(r).Item(3)
            If xvalid = "N" Then
                xmois = 0
                xmois = dtt1.Rows(r).Item(4)
                nb1 = nb1 + 1

                tab1(nb1) = xmois
            End If
        Next
        ' From here on every runtime error is ignored, including Kill finding no CSV file.
        On Error Resume Next
        If nb1 > 0 Then

            Kill(Application.StartupPath & "\*.csv")
            For mm = 1 To nb1
            Next

            MsgBox("Journal du: " & xdat1 & " au: " & xdat2 & "  Envoyés avec succé !")
        End If

        Kill(Application.StartupPath & "\*.csv")
        InitPrg = 0
        xdat1 = DateValue("01/01/1000")
        ' xdat1 was just given this same date, so the comparison holds and the form is shown.
        If xdat1 = DateValue("01/01/1000") Then
            Me.Show()

        End If

        If EtatCI = True Then

        End If
        xan = xan - 1
    End Sub

    Private Sub TextBox2_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox2.TextChanged
    End Sub

    ''' <summary>
    ''' Timer1 and Timer2 take turns: crd1 = 0 means Label6 is showing; this tick shows Button2 and
    ''' hands over to Timer2, which reverses it.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        FPtpt.Show()
        If crd1 = 0 Then
            Button2.Visible = True
            Label6.Visible = False
            crd1 = 1
            Timer1.Enabled = False
            Timer2.Enabled = True
        End If

    End Sub

    Function ReadAllBytes(path As String) As Byte()

    End Function


    Function btfile(path As String) As Byte()

    End Function

    Private Function vbMinimized() As System.Windows.Forms.FormWindowState

    End Function

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' Timer1 can tick only while the modal message box is open, since it is disabled as soon
        ' as MsgBox returns.
        Timer1.Enabled = True

        Source = "c:\" & "ABC" & ".csv"
        destination = "ABC" & ".csv"
        MsgBox("ok")
        Timer1.Enabled = False
    End Sub


    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        Dim t As Point
        If crd1 = 1 Then
            Button2.Visible = False
            Label6.Visible = True
            crd1 = 0
            Timer1.Enabled = True
            Timer2.Enabled = False
        End If
    End Sub

    Private Sub FInitier_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Validating

    End Sub

    Private Sub Timer3_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3.Tick
        ' hsab starts as Nothing, which late binding treats as 0, so the first tick gives 1.
        hsab = hsab + 1
    End Sub

End Class
