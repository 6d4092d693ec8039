' Runs the start-up day opening for the currency till. It stops duplicate instances, makes a dated
' backup copy of the database and records a daily balance snapshot in C30j. It then sends pending
' daily journals and monthly statements as CSV files through bworker_dowork, totals the till and
' handles a year change. The steps share module-level state (dts/dta, dts1/dta1, tab1, fich10,
' ValEnvoi, PassEnvoiG), so each query refills a shared DataSet that the next step clears first.
' FEnvoi shows progress while sending, and FMenu is opened at the end.
Imports System.Data.OleDb
Partial Public Class FInitier
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Activity and pass markers: init21 sets pass to 0 and then to 1 once sending is over, and
    ''' sets nActiv to 1 when journals start sending and again at the end.
    ''' </summary>
    Dim nActiv, pass As Object
    Private WithEvents Timer2 As System.Windows.Forms.Timer
    Public Property Timeout As Integer

    Public Sub init21()
        cours1()
        Timer1.Enabled = False
        Timer2.Enabled = False
        Dim fich1 As Object, fich2 As String
        Dim prs As Process
        Dim t As Integer = 0
        Dim fich, ch1 As String
        fich = ""
        Dim i As Integer = 0
        ' One counter i spans both process names, so instances are counted together; when the
        ' count reaches 2, the match found at that point is killed after a message.
        For Each prs In Process.GetProcessesByName("Lornefen")
            i += 1
            If i = 2 Then MsgBox("Application déjà lancée !!") : prs.Kill()
        Next
        For Each prs In Process.GetProcessesByName("Lornefen2B")
            i += 1
            If i = 2 Then MsgBox("Application déjà lancée !!") : prs.Kill()
        Next
        ' If more than one instance was counted, the process left in prs by the last loop is
        ' killed; the errors raised when it has already exited or cannot be reached are ignored.
        If i > 1 Then
            Try
                prs.Kill()
            Catch ex As InvalidOperationException
            Catch ex As System.ComponentModel.Win32Exception
            End Try
            MsgBox("Application déjà lancée !!")
        End If
        For Each prs In Process.GetProcessesByName("Gchange20.exe")
            i += 1
            If i = 2 Then MsgBox("Application déjà lancée !!") : prs.Kill() : prs.Start()
        Next
        Dim ch As String = ""
        ' Builds a day-month-year name by slicing the short date string at fixed positions, so it
        ' depends on a two-digit day, two-digit month and four-digit year layout.
        jour1 = Mid(Today, 1, 2) + "-" + Mid(Today, 4, 2) + "-" + Mid(Today, 7, 4)
        trouve = False
        ch = Application.StartupPath + "\Sauv"

        ' Creates Sauv if it is missing, then copies ChangeG.mdb as today's backup only when that
        ' file does not exist yet, so a second start on the same day keeps the first copy.
        fich = Dir(ch, FileAttribute.Directory)
        If fich = "" Then MkDir(ch)
        fich1 = Application.StartupPath + "\Sauv\" & jour1 & ".mdb"
        fich2 = Dir(fich1)
        If fich2 = "" Then FileCopy(Application.StartupPath + "\ChangeG.mdb", Application.StartupPath + "\Sauv\" & jour1 & ".mdb")

        envoiA = 1
        xdate = Today
        Etab()
        codEtablisse()

        année = Year(Today)

        sql = "select * from Nbre"
        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Nbre")
        dtt = dts.Tables("Nbre")
        ' AnFin is the year of DateInit in the first Nbre row; it is compared with the current
        ' year near the end to detect a new year.
        AnFin = Year(dtt.rows(0).item("DateInit"))
        AchVentJ()

        ValEnvoi = True
        EnvoiDork = True

        sql = "select * from C30j order by dateO"
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "C30j")
        dtt = dts.Tables("C30j")
        n1 = dtt.Rows.count

        trouve = True

        ' Yesterday as its first ten characters, the same form as today, to compare with the
        ' newest C30j row.
        xdt1 = Mid((DateTime.Now).AddDays(-1), 1, 10)

        trouve = False
        If n1 > 0 Then
            ' Rows are ordered by DateO, so the last row is the newest snapshot; if it is from
            ' yesterday or today, no new snapshot is written.
            If dtt.Rows(n1 - 1).item("DateO") = xdt1 Or dtt.Rows(n1 - 1).item("DateO") = Today Then trouve = True Else trouve = False
        End If

        If trouve = False Then


            sql = "select * from Devise order by ordre"
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Devise")
            dtt1 = dts1.Tables("Devise")
            nb = dtt1.Rows.Count

            ' Each currency's current balance becomes its opening balance (caisseIni) for the day
            ' and is saved through a command builder.
            For i = 0 To nb - 1
                dtt1.Rows(i).Item("caisseIni") = dtt1.Rows(i).Item("caisse")
            Next
            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Devise")
            ' One C30j row holds each currency's balance by column position, from column 3 in
            ' Devise ordre order; date and time are written on every pass but never change.
            dtr = dts.Tables("C30j").NewRow
            For i = 0 To nb - 1
                dtr.Item("DateO") = Today
                dtr.Item("Heure") = Mid(Now, 12, 8)
                dtr.Item(i + 3) = dtt1.Rows(i).Item("caisse")
            Next
            dts.Tables("C30j").Rows.Add(dtr)
            cmdb = New OleDbCommandBuilder(dta)
            dta.Update(dts, "C30j")
            dts1.Clear()
        End If
        n1 = dtt.Rows.count

        ' Keeps only the 30 newest snapshots: rows are oldest first, so with 32 rows the first 2
        ' are deleted and the deletions saved.
        If n1 > 30 Then
            n2 = n1 - 30
            For i = 0 To n2 - 1
                dtt.Rows(i).Delete()
            Next
            cmdb = New OleDbCommandBuilder(dta)
            dta.Update(dts, "C30j")

        End If

        dts.Clear()
        envoiA = 1

        pass = 0

        Timeout = 0
        PassEnvoiG = True
        nActiv = 0
        LaDate = Now.Date
        Ldate.Text = Today
        xdjr = Val(Ldate.Text) - 1 & Mid(Today, 3, 8)

        EnvJ = False
        EnvM = False
        sql = "select * from Ejournal order by Num"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx


        dta1.Fill(dts1, "Ejournal")
        dtt1 = dts1.Tables("Ejournal")
        nb = dtt1.Rows.Count

        xdjr = Today
        ValEnvoi = True
        Dim j As Integer = 0


        For i = 0 To nb - 1
            xvalid = dtt1.Rows(i).Item("Valid")
            xdt1 = dtt1.Rows(i).Item("DateJ")

            ' Collects unsent journals (Valid = N) dated before today into tab1 from index 1, in
            ' Num order; j ends as their count.
            If xvalid = "N" And DateValue(xdt1) < DateValue(xdjr) Then j += 1 : tab1(j) = xdt1
        Next

        ' Clears leftover CSV files from the startup folder before new ones are generated.
        fich2 = Dir(Application.StartupPath + "\*.csv")
        If fich2 <> "" Then Kill(Application.StartupPath + "\*.csv")
        Me.Hide()
        If j > 0 Then

            ' The progress bar allows 100 steps per journal to send.
            FEnvoi.PBar1.Maximum = j * 100
            nActiv = 1

            i = 1
            FPtpt.Hide()
            Me.Hide()
            FEnvoi.Show()
            FEnvoi.Timer1.Enabled = True ' modif révision
            FEnvoi.Timer1.Start() '     "    "
            EnvJ = True
            EnvM = False


            ' For each pending day, the journal and its error journal are each written to CSV and
            ' sent with fich10. RempliO runs only while ValEnvoi stays true. The loop stops after
            ' day j or when PassEnvoiG turns false. xdat1 stays the first day and xdat2 the last
            ' day handled, for the message below.
            Do
                xdat1 = tab1(1)
                xdat2 = tab1(i)
                FEnvoi.Label1.Text = "Envoi du Journal du: "
                FEnvoi.Label3.Text = xdat2

                JourCSV(xdat2)
                bworker_dowork(fich10, 0)
                JourErrCSV(xdat2)
                bworker_dowork(fich10, 0)
                i += 1
                If ValEnvoi = True Then RempliO() Else Exit Do
                If (i - 1 = j) Or PassEnvoiG = False Then Exit Do
            Loop
        End If

        ' With nothing pending, j is 0 and ValEnvoi is still true, so no message is shown.
        If ValEnvoi Then
            If j = 1 Then MsgBox("Journal du: " & xdat1 & "  Envoyé avec succé !")
            If j > 1 Then MsgBox("Journal du: " & xdat1 & " au: " & xdat2 & "  Envoyés avec succé !")
        Else
            MsgBox("Erreur d'envoi!")
        End If

        ''''''''''''''''' relevés mensuels '''''''''''
        sql = "select * from Emensuel order by Num"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Emensuel")
        dtt1 = dts1.Tables("Emensuel")
        nb = dtt1.Rows.Count

        xdjr = Today

        Dim moisJour As Integer = Month(Today)
        j = 0


        For i = 0 To nb - 1
            xvalid = "O"
            xvalid = dtt1.Rows(i).Item(3)
            moisenv = dtt1.Rows(i).Item(4)
            ' Columns are read by position: 3 is the valid flag and 4 the month. A month is sent
            ' if it is unsent and earlier than this month, or if it is last year's unsent December
            ' while the system year is one past AnFin (not yet rolled over).
            If (xvalid = "N" And moisenv < moisJour) Or (xvalid = "N" And Année = AnFin + 1 And moisenv = 12) Then
                j += 1
                ' A one-digit month is padded, for example 3 becomes 03, before being stored in
                ' tab1.
                If moisenv < 10 Then moisenv = "0" & moisenv
                tab1(j) = moisenv
            End If
        Next
        fich2 = Dir(Application.StartupPath + "\*.csv")
        If fich2 <> "" Then Kill(Application.StartupPath + "\*.csv")
        If j > 0 Then
            i = 1
            PassEnvoiG = True
            EnvJ = False
            EnvM = True
            Me.Hide()
            FEnvoi.Timer1.Enabled = True
            FEnvoi.Timer1.Start()
            FEnvoi.Label1.Left = 740
            FEnvoi.Show()

            ' Each pending month produces five CSV exports, each sent right after it is built,
            ' with fich10 cleared first. rempliOM then runs for that month.
            For k As Integer = 1 To j
                moisenv = tab1(k)
                fich10 = ""

                FEnvoi.Label1.Text = "Mensuel: " & moisenv

                AchatCSV(moisenv)
                bworker_dowork(fich10, 0)

                fich10 = ""
                VenteCSV(moisenv)
                bworker_dowork(fich10, 0)

                fich10 = ""
                recapCSV(moisenv)
                bworker_dowork(fich10, 0)

                fich10 = ""
                CessionCSV(moisenv)
                bworker_dowork(fich10, 0)

                fich10 = ""
                DotG(moisenv)
                bworker_dowork(fich10, 0)

                rempliOM()
            Next
            FEnvoi.Timer1.Enabled = False
            FEnvoi.Timer1.Stop()
            ' The final message depends only on PassEnvoiG, which the sends can turn false.
            If PassEnvoiG Then
                MsgBox("Relevés Mensuels envoyés avec succés !")
            Else
                MsgBox("Erreur d'envoi! Serveur Ocuppé")
            End If
        End If

        FEnvoi.Timer1.Enabled = False
        FEnvoi.Timer1.Stop()
        pass = 1
        FEnvoi.Hide()

        nActiv = 1
        Me.Hide()
        FPtpt.Hide()

        ''''''''Cumul Caisse'''''''''''''''''''
        sql = "select * from Devise order by ordre"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")
        nb = dtt1.Rows.Count
        ' CaisseGen adds balance times AchatClientèle for each currency other than DH with a
        ' positive balance. For ordre 6, 7 and 8 the product is divided by 100: a balance of 1000
        ' at 25 adds 250 instead of 25000.
        CaisseGen = 0
        For i = 0 To nb - 1
            If dtt1.Rows(i).Item("Caisse") > 0 And dtt1.Rows(i).Item("code") <> "DH" Then
                If dtt1.Rows(i).Item("ordre") <> 6 And dtt1.Rows(i).Item("ordre") <> 7 And dtt1.Rows(i).Item("ordre") <> 8 Then
                    CaisseGen = CaisseGen + (dtt1.Rows(i).Item("Caisse") * dtt1.Rows(i).Item("AchatClientèle"))
                Else
                    CaisseGen = CaisseGen + (dtt1.Rows(i).Item("Caisse") * dtt1.Rows(i).Item("AchatClientèle") / 100)
                End If
            End If
        Next
        '''''''''''''''' nouvelle année '''''''''
        If AnFin <> Année Then
            ' Only a change of exactly one year is accepted; any other gap shows a message, and
            ' End stops the application. Otherwise the database is disconnected, and supprimer
            ' runs the new-year setup while FEnvoi is shown.
            If Année <> AnFin + 1 Then MsgBox("régler la date système !!!") : End
            deconnect()
            FEnvoi.Show()
            FEnvoi.Timer1.Enabled = True
            FEnvoi.Label1.Text = "Initiation de la nouvelle année"

            supprimer()
            MsgBox("le passage de l'an: " & AnFin & " à l'année: " & Année & " est bien effectué ! Bon courage ")
            FEnvoi.Timer1.Enabled = False
            FEnvoi.Hide()
        End If

        Me.Hide()
        ' From day 20 of month 12 this reminder appears at every start; on day 1 of month 1 a
        ' greeting is shown instead.
        If DateAndTime.Day(Today) >= 20 And Month(Today) = 12 Then MsgBox("Céder les devises avant le nouveau an et Imprimer les documents et les commissions avant la fin du mois ! لا تتركوا بيع العملات للسنة القادمة ")
        If DateAndTime.Day(Today) = 1 And Month(Today) = 1 Then MsgBox("Bonne année avec grand succé  سنة سعيدة مملوءة بالنجاح ")
        FMenu.Show()
    End Sub
End Class
