' Runs the application's startup sequence when the form loads. It first records each currency's
' cash balance into C30j as a daily history capped at 30 rows. If a connection is available, it
' sends any pending daily journals and monthly reports through FEnvoi, driven by the Valid flags
' in Ejournal and Emensuel. It then totals the foreign cash into CaisseGen, rolls the database
' over to a new year when needed, shows date reminders and opens FMenu. Module-level state such as
' sql, cmd/dta/dts, dts1/dtt1, nb, tab1, fich10, moisenv, ValEnvoi and PassEnvoiG is reused from
' step to step, so each query refills dts1 before its rows are read.
Partial Public Class FInitier
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label

    Private Sub FInitier_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim d As Integer
        Dim i As Integer
        Dim m As Boolean

        ' AnFin is the year of Nbre's DateInit, année the system year: they drive the monthly
        ' queue and the year check below. C30j is loaded into dts for the snapshot and the trim.
        année = Year(DateAndTime.Today)
        sql = "select * from Nbre"
        dts.Clear()
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Nbre")
        ' Only the first row of Nbre is read, so the table must have at least one row or this line
        ' throws.
        AnFin = Year(dts.Tables("Nbre").Rows(0)("DateInit"))
        sql = "select * from C30j order by dateO"
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "C30j")
        dtt = dts.Tables("C30j")

        ' The string is converted to a Date for the comparison, so from that date on every launch
        ' takes a cash snapshot.
        If DateAndTime.Today >= "01/01/2014" Then

            sql = "select * from Devise order by ordre"
            dts1.Clear()
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Devise")
            dtt1 = dts1.Tables("Devise")
            nb = dtt1.Rows.Count
            ' dejaJour is set when C30j already holds a row dated today, ignoring deleted rows and
            ' null dates.
            Dim dejaJour As Boolean = False
            For Each r As System.Data.DataRow In dts.Tables("C30j").Rows
                If r.RowState <> System.Data.DataRowState.Deleted AndAlso Not IsDBNull(r("DateO")) AndAlso CDate(r("DateO")).Date = DateAndTime.Today Then dejaJour = True
            Next
            For d = 0 To nb - 1
                ' caisseIni is copied from caisse only on the first launch of the day, so later
                ' launches that day keep the earlier opening balance.
                If Not dejaJour Then dtt1.Rows(d)("caisseIni") = dtt1.Rows(d)("caisse")

            Next d
            ' The command builder generates the update commands from dta1's select, which
            ' dta1.Update needs to write the changed rows back.
            cmdb1 = New OleDb.OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Devise")

            'Ajouter données dans C30j
            dtr = dts.Tables("C30j").NewRow()

            For d = 0 To nb - 1
                dtr("DateO") = DateAndTime.Today
                ' With a dd/MM/yyyy HH:mm:ss date string, the 8 characters from position 12 are
                ' the HH:mm:ss time part.
                dtr("Heure") = Mid(DateAndTime.Now, 12, 8)
                ' Currency d goes into column d+3, so with currencies ordered by ordre, the first
                ' fills column 3, the second column 4, and so on.
                dtr(d + 3) = dtt1.Rows(d)("caisse")
            Next d
            dts.Tables("C30j").Rows.Add(dtr)
            cmdb = New OleDb.OleDbCommandBuilder(dta)
            dta.Update(dts, "C30j")
            dts1.Clear()
        End If

        ' The count includes the row just added. Rows are ordered by dateO, so the lowest indexes
        ' are the oldest: with 33 rows, n2 is 3 and rows 0 to 2 are deleted, leaving the newest
        ' 30.
        n1 = dtt.Rows.Count
        If n1 > 30 Then
            n2 = n1 - 30
            For d = 0 To n2 - 1
                ' Delete only marks the row until dta.Update, so the indexes of the remaining rows
                ' do not shift inside this loop.
                dtt.Rows(d).Delete
            Next d
            cmdb = New OleDb.OleDbCommandBuilder(dta)
            dta.Update(dts, "C30j")
        End If
        dts.Clear()

        envoiA = 1
        pass = 0
        Timeout = 0

        PassEnvoiG = True

        nActiv = 0

        LaDate = DateAndTime.Now.Date()
        Ldate.Text = DateAndTime.Today
        ' Val reads the leading day number, so day 15 gives 14 followed by the rest of the date
        ' string from position 3; the connected branch replaces this value with today.
        xdjr = Val(Ldate.Text) - 1 & Mid(DateAndTime.Today, 3, 8)


        If IsConnectionAvailable() Then

            EnvJ = False
            EnvM = False

            'Journalière
            sql = "select * from Ejournal order by Num"
            dts1.Clear()
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Ejournal")

            dtt1 = dts1.Tables("Ejournal")
            nb = dtt1.Rows.Count
            xdjr = DateAndTime.Today

            ValEnvoi = True

            i = 0
            ' tab1 is used from index 1, and i counts the queued entries: every day still marked
            ' "N" and strictly earlier than today, in Num order.
            ReDim tab1(nb)
            For d = 0 To nb - 1
                xvalid = dtt1.Rows(d)("Valid")
                xdt1 = dtt1.Rows(d)("DateJ")
                If xvalid = "N" And DateValue(xdt1) < DateValue(xdjr) Then
                    i = i + 1
                    tab1(i) = xdt1
                End If
            Next d

            'supprimer fichier CSV restant
            Dim n As String
            ' Leftover CSV files in the startup folder are deleted before new ones are generated.
            n = Dir(Application.StartupPath & "\*.csv")
            If n <> "" Then Kill(Application.StartupPath & "\*.csv")

            Me.Hide()

            If i > 0 Then
                ' The progress bar gets 100 units per queued day.
                FEnvoi.PBar1.Maximum = (i * 100)
                nActiv = 1

                d = 1

                Me.Hide()
                FEnvoi.Show()
                FEnvoi.Timer1.Enabled = True
                FEnvoi.Timer1.Start()
                FEnvoi.Timer1.Enabled = True
                FEnvoi.Timer1.Start()
                EnvJ = True
                EnvM = False
                ' Each queued day builds and sends its journal CSV and then its error CSV. When
                ' ValEnvoi stays True, RempliO runs and the loop goes on; with i = 3, d reaches 4
                ' after the third day and d - 1 = i ends the loop, as does PassEnvoiG turning
                ' False.
                Do
                    xdat1 = tab1(1)
                    xdat2 = tab1(d)
                    FEnvoi.Label1.Text = "Envoi du Journal du: " & xdat2
                    FEnvoi.Label3.Text = xdat2

                    JourCSV(xdat2)
                    bworker_dowork(fich10, 0)

                    JourErrCSV(xdat2)
                    bworker_dowork(fich10, 0)

                    d = d + 1
                    If ValEnvoi = True Then
                        RempliO()

                    Else
                        Exit Do
                    End If
                Loop Until (d - 1 = i) Or PassEnvoiG = False

                ' xdat1 is the first day sent and xdat2 the last one reached, which the success
                ' message uses.
                If ValEnvoi Then
                    If i = 1 Then MsgBox("Journal du: " & xdat1 & "  Envoyé avec succé !")
                    If i > 1 Then MsgBox("Journal du: " & xdat1 & " au: " & xdat2 & "  Envoyés avec succé !")
                Else
                    MsgBox("Erreur d'envoi!")
                End If
            End If


            'Mensuelle
            sql = "select * from Emensuel order by Num"
            dts1.Clear()
            cmd1 = New OleDb.OleDbCommand(sql)
            dta1 = New OleDb.OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Emensuel")

            dtt1 = dts1.Tables("Emensuel")
            nb = dtt1.Rows.Count

            xdjr = DateAndTime.Today
            Dim moisa As Integer
            moisa = Month(DateAndTime.Today)

            i = 0
            Dim titab As Integer
            titab = 0
            ReDim tab1(nb)

            ' Column 3 holds the Valid flag and column 4 the month number of each Emensuel row.
            For d = 0 To nb - 1
                xvalid = "O"
                xvalid = dtt1.Rows(d)(3)
                moisenv = dtt1.Rows(d)(4)
                ' Unsent earlier months are queued. While the system year is one past AnFin (the
                ' year not yet rolled over), last year's unsent December is queued too.
                If (xvalid = "N" And moisenv < moisa) Or (xvalid = "N" And année = AnFin + 1 And moisenv = 12) Then
                    i = i + 1
                    ' Months below 10 are padded to two characters, so month 3 becomes "03".
                    If moisenv < 10 Then moisenv = "0" & moisenv
                    tab1(i) = moisenv
                    titab = titab + 1
                End If
                
            Next d
            'supprimer fichier CSV restant
            n = Dir(Application.StartupPath & "\*.csv")
            If n <> "" Then Kill(Application.StartupPath & "\*.csv")

            If i > 0 Then
                d = 1
                PassEnvoiG = True

                EnvJ = False
                EnvM = True

                Me.Hide()
                FEnvoi.Timer1.Enabled = True
                FEnvoi.Timer1.Start()


                FEnvoi.Label1.Left = 740

                FEnvoi.Show()
                FEnvoi.Text = "Envoi Commissions "
                FEnvoi.Label1.Text = "Envoi Commissions "

                moisenv = tab1(0)
                Dim C11 As Integer
                C11 = 0

                fich10 = ""
                ' For each queued month, five builders run in turn, each followed by a send of
                ' fich10, which is cleared before every builder.
                For i3 = 1 To i
                    moisenv = tab1(i3)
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
                    ' At quarter-end months 3, 6, 9 and 12, commis22 gets the month after the
                    ' quarter, with December mapping to 1.
                    Select Case moisenv

                        Case 3
                            C11 = 4
                            commis22(C11)

                        Case 6
                            C11 = 7
                            commis22(C11)

                        Case 9
                            C11 = 10
                            commis22(C11)

                        Case 12
                            C11 = 1
                            commis22(C11)

                    End Select


                Next i3
                FEnvoi.Timer1.Enabled = False
                FEnvoi.Timer1.Stop()
                ' PassEnvoiG turning False during the sends leads to the busy-server message.
                If PassEnvoiG Then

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
            If m = True Then
            End If
        Else
            ' Without a connection FMenu is shown here, but execution still continues through the
            ' cash total and year check below.
            MsgBox("Pas d'internet")
            FPtpt.Hide()
            Me.Hide()
            FMenu.Show()
        End If



        'Caisseinitial
        sql = "select * from Devise order by ordre"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Devise")

        dtt1 = dts1.Tables("Devise")
        nb = dtt1.Rows.Count

        ' CaisseGen adds Caisse times AchatClientèle for each currency with a positive balance
        ' except DH. Rows with ordre 6, 7 or 8 are divided by 100: a balance of 200 at rate 10
        ' adds 2000, or 20 for those rows.
        CaisseGen = 0
        For d = 0 To nb - 1
            If dtt1.Rows(d)("Caisse") > 0 And dtt1.Rows(d)("code") <> "DH" Then
                If (dtt1.Rows(d)("ordre") <> 6) And (dtt1.Rows(d)("ordre") <> 7) And (dtt1.Rows(d)("ordre") <> 8) Then
                    CaisseGen = CaisseGen + dtt1.Rows(d)("Caisse") * dtt1.Rows(d)("AchatClientèle")
                Else
                    CaisseGen = CaisseGen + (dtt1.Rows(d)("Caisse") * dtt1.Rows(d)("AchatClientèle")) / 100
                End If
            End If
        Next d

        ' When the system year is neither AnFin nor AnFin + 1, End stops the application. When it
        ' is AnFin + 1, ChangeG.mdb is copied into a folder named after last year before supprimer
        ' runs.
        If AnFin <> année Then
            If année <> AnFin + 1 Then
                MsgBox("régler la date système !!!")
                End
            End If

            ' The connection is closed before the database file is copied.
            deconnect()
            Dim xan As Integer
            xan = Year(DateAndTime.Today) - 1
            Dim yyy As String
            yyy = Application.StartupPath & "\" & xan & "\ChangeG.mdb"
            fich1 = Dir(yyy)
            If Not System.IO.Directory.Exists(Application.StartupPath & "\" & xan) Then MkDir(Application.StartupPath & "\" & xan)
            FileCopy(Application.StartupPath & "\ChangeG.mdb", Application.StartupPath & "\" & xan & "\ChangeG.mdb")
            FEnvoi.Show()
            FEnvoi.Timer1.Enabled = True
            FEnvoi.Label1.Text = "Initiation de la nouvelle année"
            supprimer()
            MsgBox("le passage de l'an: " & AnFin & " à l'année: " & année & " est bien effectué ! Bon courage ")
            FEnvoi.Timer1.Enabled = False
            FEnvoi.Hide()
        End If
        Me.Hide()

        'Rappels


        Dim dat1 As Date = DateAndTime.Today
        ' From the 20th of December a reminder is shown on every launch, and on the first of
        ' January a greeting.
        If DateAndTime.Day(dat1) >= 20 And Month(dat1) = 12 Then
            MsgBox("Céder les devises avant le nouveau an et Imprimer les documents et les commissions avant la fin du mois ! لا تتركوا بيع العملات للسنة القادمة ")
        End If
        If DateAndTime.Day(dat1) = 1 And Month(dat1) = 1 Then
            MsgBox("Bonne année avec grand succé  سنة سعيدة مملوءة بالنجاح ")
        End If
        ' False converts to 0 for nActiv.
        nActiv = False
        FPtpt.Hide()
        Me.Hide()

        FMenu.Show()

    End Sub

End Class
