' Runs the application's startup sequence, which may end the process. It checks for another
' running instance and makes one backup copy of the database per day. It records one cash snapshot
' per day and keeps the last 30. If a connection is available, it sends any unsent daily journals
' and monthly reports in date order. It then works out the total cash value and handles the move
' into a new year. The steps share form-level fields such as dts/dta/cnx, tab1, fich10, ValEnvoi
' and PassEnvoiG, so each query refills the shared datasets before it reads them.
Imports System.IO
Imports System.Math
Imports System.Threading
Imports System.Linq
Imports System.Diagnostics
Imports System.Media
Imports System.Data.OleDb
Imports System.Data.Common
Partial Public Class FInitier
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Entry routine for startup. It runs top to bottom, and later steps depend on fields set by
    ''' earlier ones: AnFin and année drive both the monthly December check and the year rollover at
    ''' the end.
    ''' </summary>
    Sub depart22()
        EnvCompt = False
        Carchi = False
        FPtpt.Show()
        ' Both timers are turned off so their handlers do not fire while this long sequence is
        ' running.
        Timer1.Enabled = False
        Timer2.Enabled = False
        Dim verifM As String
        Dim n As Integer
        Dim i As Integer
        Dim dateJr As DateTime
        Dim excl As Boolean = False
        verifM = ""
        n = 0

        ' verification d'une 2eme instance

        Dim myApps As Process() = Process.GetProcessesByName("Lornefen")
        ' The counter n is not reset between the process names, so instances of any of the names
        ' checked add up. The process reached when n hits 2 is the one killed.
        Dim p As System.Diagnostics.Process
        For Each p In myApps
            n = n + 1
            If n = 2 Then
                MsgBox("Application déjà lancée !!")
                p.Kill()
            End If
        Next
        myApps = System.Diagnostics.Process.GetProcessesByName("Gchange20")
        For Each p In myApps
            n = n + 1
            If n = 2 Then
                MsgBox("Application déjà lancée !!")
                p.Kill()
            End If
        Next
        ' Here p still refers to the last process enumerated by the loops above. The Catch blocks
        ' absorb the errors raised when that process has already exited or cannot be terminated.
        If n > 1 Then
            Try
                p.Kill()
            Catch ex As InvalidOperationException
            Catch ex As System.ComponentModel.Win32Exception
            End Try
            MsgBox("Application déjà lancée !!")
        End If

        myApps = System.Diagnostics.Process.GetProcessesByName("Gchange22")
        For Each p In myApps
            n = n + 1
            If n = 2 Then
                MsgBox("Application déjà lancée !!")
                p.Kill()
            End If
        Next


        ' COPY BASE 
        Dim foVente As String
        Dim chem As String = ""
        ' Takes characters from Today's string form assuming a dd/MM/yyyy layout, giving a
        ' "dd-MM-yyyy" name that is safe for use as a file name.
        jour1 = Mid(Today, 1, 2) & "-" & Mid(Today, 4, 2) & "-" & Mid(Today, 7, 4)
        trouve = False
        chem = Application.StartupPath + "\Sauv"
        foVente = Dir(chem, FileAttribute.Directory)
        If foVente = "" Then MkDir(chem)

        Dim ool1 As Object = Application.StartupPath + "\Sauv\" & jour1 & ".mdb"

        Dim ol As String
        ol = Dir(ool1, FileAttribute.Normal)

        ' The database is copied only when today's backup file does not exist yet, so repeated
        ' launches on the same day keep the first copy.
        If ol = "" Then FileCopy(Application.StartupPath + "\" + "ChangeG.mdb", Application.StartupPath + "\Sauv\" & jour1 & ".mdb")
        envoiA = 1
        xdate = Today()
        Etab()
        codEtablisse()
        Defaut()
        année = Year(Today)
        sql = "select * from Nbre"

        dts.Clear()
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Nbre")
        dtt = dts.Tables("Nbre")

        ' AnFin is the year of the first Nbre row's DateInit. It is compared with année further
        ' down to detect a year change.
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
        n1 = dtt.Rows.Count
        trouve = True

        ' The first 10 characters of yesterday's date string are compared with the newest C30j
        ' row, which is the last row because the query orders by dateO.
        xdt1 = Mid(Date.Now.AddDays(-1), 1, 10)
        trouve = False
        If n1 > 0 Then
            If dtt.Rows(n1 - 1).item("DateO") = xdt1 Or dtt.Rows(n1 - 1).item("DateO") = Today Then
                trouve = True
            Else
                trouve = False
            End If
        End If
        ' When the latest snapshot is neither yesterday's nor today's, a new daily snapshot is
        ' taken. Each currency's caisse is first copied into caisseIni as that day's opening
        ' balance.
        If trouve = False Then
            sql = "select * from Devise order by ordre"
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Devise")
            dtt1 = dts1.Tables("Devise")
            nb = dtt1.Rows.Count
            For i = 0 To nb - 1
                dtt1.Rows(i).Item("caisseIni") = dtt1.Rows(i).Item("caisse")
            Next
            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Devise")

            dtr = dts.Tables("C30j").NewRow
            For i = 0 To nb - 1
                dtr.Item("DateO") = Today
                dtr.Item("Heure") = Mid(Now, 12, 8)
                ' Currency i, in Devise "ordre" order, fills column i+3 of the C30j row. DateO and
                ' Heure are set again on every pass with the same values.
                dtr.Item(i + 3) = dtt1.Rows(i).Item("caisse")
            Next
            dts.Tables("C30j").Rows.Add(dtr)


            cmdb = New OleDbCommandBuilder(dta)
            ' The command builder generates the INSERT for the new row from the adapter's SELECT.
            dta.Update(dts, "C30j")
            dts1.Clear()

        End If
        ' Rows are in dateO order, so deleting the first n1-30 keeps the 30 newest. For example,
        ' 33 rows gives n2 = 3, and rows 0 to 2 are deleted.
        n1 = dtt.Rows.Count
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
        LaDate = Date.Now.Date
        Ldate.Text = Today()
        ' Builds a string from the day number minus one followed by the "/MM/yyyy" part of today's
        ' date. For example, day 15 gives "14/MM/yyyy". xdjr is set to Today again before it is
        ' used below.
        xdjr = Val(Ldate.Text) - 1 & Mid(Today, 3, 8)

        ' Each quarter's commission PDF is generated when its file is missing and the first day of
        ' the following quarter has been reached. commis22 receives that following quarter's first
        ' month: 4, 7, 10, or 1 for the fourth quarter.
        Dim fichtrim As String = Dir(Application.StartupPath + "\Trimestre1-" & Year(Today) & ".pdf", FileAttribute.Normal)
        Dim dateTrim As Date
        dateTrim = DateValue("01/04/" & Year(Today))
        Dim nrim As Integer = 0
        If fichtrim = "" And dateTrim <= Today Then
            nrim = 4
            commis22(nrim)
        End If
        fichtrim = Dir(Application.StartupPath + "\Trimestre2-" & Year(Today) & ".pdf", FileAttribute.Normal)
        dateTrim = DateValue("01/07/" & Year(Today))
        If fichtrim = "" And dateTrim <= Today Then
            nrim = 7
            commis22(nrim)
        End If
        fichtrim = Dir(Application.StartupPath + "\Trimestre3-" & Year(Today) & ".pdf", FileAttribute.Normal)
        dateTrim = DateValue("01/10/" & Year(Today))
        If fichtrim = "" And dateTrim <= Today Then
            nrim = 10
            commis22(nrim)
        End If
        ' The fourth-quarter file carries last year's number. Its threshold is January 1 of the
        ' current year, which has always passed, so only the file's absence matters.
        fichtrim = Dir(Application.StartupPath + "\Trimestre4-" & Year(Today) - 1 & ".pdf", FileAttribute.Normal)
        dateTrim = DateValue("01/01/" & Year(Today))
        If fichtrim = "" And dateTrim <= Today Then
            nrim = 1
            commis22(nrim)
        End If
        Dim cnx1 As Boolean
        cnx1 = IsConnectionAvailable()
        If cnx1 = True Then
            EnvJ = False
            EnvM = False

            ' Each Ejournal day still marked "N" and dated before today is queued in tab1 starting
            ' at index 1, in Num order.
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
            Dim nbenvj As Integer = 0
            For i = 0 To nb - 1
                xvalid = dtt1.Rows(i).Item("Valid")
                xdt1 = dtt1.Rows(i).Item("DateJ")
                If xvalid = "N" And DateValue(xdt1) < DateValue(xdjr) Then
                    nbenvj = nbenvj + 1
                    tab1(nbenvj) = xdt1
                End If
            Next i
            Dim fich3 As String
            fich3 = Dir(Application.StartupPath + "\*.csv", FileAttribute.Normal)
            If fich3 <> "" Then
                ' CSV files left in the startup folder are removed before new ones are generated
                ' and sent.
                Kill(Application.StartupPath + "\*.csv")
            End If
            Me.Hide()

            If nbenvj > 0 Then
                ' The progress bar gets 100 units for each journal day to send.
                FEnvoi.PBar1.Maximum = nbenvj * 100
                nActiv = 1
                Dim yy As Integer = 1
                Me.Hide()
                FEnvoi.Show()
                FEnvoi.Timer1.Enabled = True
                FEnvoi.Timer1.Start()
                EnvJ = True
                EnvM = False
                ' For each queued day, the journal CSV and the error CSV are each followed by a
                ' bworker_dowork call on fich10. RempliO runs only while ValEnvoi stays True. The
                ' loop stops after the last day, when PassEnvoiG becomes False, or at the first
                ' failed send. xdat1 keeps the first day and xdat2 the current one, for the
                ' message shown afterwards.
                Do
                    xdat1 = tab1(1)
                    xdat2 = tab1(yy)
                    FEnvoi.Label1.Text = "Envoi du Journal du: "
                    FEnvoi.Label3.Text = xdat2
                    JourCSV(xdat2)
                    bworker_dowork(fich10, 0)
                    JourErrCSV(xdat2)
                    bworker_dowork(fich10, 0)
                    yy = yy + 1
                    If ValEnvoi = True Then RempliO() Else Exit Do
                Loop Until yy - 1 = nbenvj Or PassEnvoiG = False
                If ValEnvoi = True Then
                    If nbenvj = 1 Then MsgBox("Journal du: " & xdat1 & "  Envoyé avec succé !")
                    If nbenvj > 1 Then MsgBox("Journal du: " & xdat1 & " au: " & xdat2 & "  Envoyés avec succé !")

                Else
                    MsgBox("Erreur d'envoi!")
                End If
            End If

            sql = "select * from Emensuel order by Num"
            dts1.Clear()
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Emensuel")
            dtt1 = dts1.Tables("Emensuel")
            nb = dtt1.Rows.Count
            xdjr = Today
            Dim moisact As Integer
            moisact = Month(Today)
            Dim nbenv As Integer = 0
            Dim mois1 As Integer
            mois1 = 0
            ' Column 3 holds the validation flag and column 4 the month number.
            For i = 0 To nb - 1
                xvalid = "O"
                xvalid = dtt1.Rows(i).Item(3)
                moisenv = dtt1.Rows(i).Item(4)
                ' An unvalidated month earlier than the current one is queued. When the year has
                ' moved past AnFin by one (not yet rolled over), last year's unsent December is queued too.
                If (xvalid = "N" And moisenv < moisact) Or (xvalid = "N" And année = AnFin + 1 And moisenv = 12) Then
                    nbenv = nbenv + 1
                    ' Months below 10 are zero-padded, so 3 becomes "03".
                    If moisenv < 10 Then moisenv = "0" & moisenv
                    tab1(nbenv) = moisenv
                    mois1 = mois1 + 1
                End If
            Next
            fich3 = Dir(Application.StartupPath + "\*.csv", FileAttribute.Normal)
            If fich3 <> "" Then
                Kill(Application.StartupPath + "\*.csv")
            End If
            If nbenv > 0 Then

                Dim ip As Integer = 1
                Dim trimestre As Integer

                PassEnvoiG = True
                EnvJ = False
                EnvM = True
                Me.Hide()
                FEnvoi.Timer1.Enabled = True
                FEnvoi.Timer1.Start()
                FEnvoi.Label1.Left = 740
                FEnvoi.Show()
                FEnvoi.Text = "Envoi Données "
                FEnvoi.Label1.Text = "Envoi Données "

                moisenv = tab1(0)
                trimestre = 0
                fich10 = ""

                ' For each queued month, five reports are built and each is passed to
                ' bworker_dowork, then rempliOM runs. A month that closes a quarter (3, 6, 9 or
                ' 12) also produces the next quarter's commission with the same month mapping used
                ' above.
                For ip = 1 To nbenv

                    moisenv = tab1(ip)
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

                    Select Case moisenv
                        Case 3
                            trimestre = 4
                            commis22(trimestre)
                        Case 6
                            trimestre = 7
                            commis22(trimestre)
                        Case 9
                            trimestre = 10
                            commis22(trimestre)
                        Case 12
                            trimestre = 1
                            commis22(trimestre)
                    End Select

                Next
                FEnvoi.Timer1.Enabled = False
                FEnvoi.Timer1.Stop()
                If PassEnvoiG = True Then
                Else
                    MsgBox("Erreur d'envoi! Serveur Ocuppé")
                End If
            End If
            ' The send timer is stopped and the progress form hidden whether or not any month was
            ' sent.
            FEnvoi.Timer1.Enabled = False
            FEnvoi.Timer1.Stop()
            pass = 1
            FEnvoi.Hide()
            nActiv = 1

            Me.Hide()
            If excl = True Then
            End If
        Else

            MsgBox("Pas d'internet")
            FPtpt.Hide()
            Me.Hide()
            FMenu.Show()
        End If
        sql = "select * from Devise order by ordre"
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")
        nb = dtt1.Rows.Count
        CaisseGen = 0
        ' CaisseGen adds up caisse × AchatClientèle for each currency with positive cash other
        ' than "DH". For ordre 6, 7 and 8 the product is divided by 100. For example, 1000 units
        ' at 5.2 adds 52 instead of 5200.
        For i = 0 To nb - 1

            If dtt1.Rows(i).Item("Caisse") > 0 And dtt1.Rows(i).Item("code") <> "DH" Then
                If dtt1.Rows(i).Item("ordre") <> 6 And dtt1.Rows(i).Item("ordre") <> 7 And dtt1.Rows(i).Item("ordre") <> 8 Then
                    CaisseGen = CaisseGen + (dtt1.Rows(i).Item("Caisse") * dtt1.Rows(i).Item("AchatClientèle"))
                Else
                    CaisseGen = CaisseGen + (dtt1.Rows(i).Item("Caisse") * dtt1.Rows(i).Item("AchatClientèle") / 100)
                End If
            End If
        Next

        ' A year change is accepted only when it is exactly one year past AnFin. A larger gap
        ' stops the application with End, so the rollover never skips years.
        If AnFin <> année Then
            If année <> AnFin + 1 Then
                MsgBox("régler la date système !!!")
                End
            End If

            ' The connection is closed before the database file is copied into a folder named
            ' after the previous year, and supprimer then runs.
            deconnect()
            Dim mem As Integer
            mem = Year(Today()) - 1
            Dim source As String = Application.StartupPath + "\" + CStr(mem) + "\" + "ChangeG.mdb"
            fich1 = Dir(source, FileAttribute.Normal)

            If fich1 = "" Then
                Directory.CreateDirectory(Application.StartupPath + "\" + CStr(mem))
            End If
            FileCopy(Application.StartupPath + "\" + "ChangeG.mdb", Application.StartupPath + "\" + CStr(mem) + "\" + "ChangeG.mdb")
            FEnvoi.Show()
            FEnvoi.Timer1.Enabled = True
            FEnvoi.Label1.Text = "Initiation de la nouvelle année"
            supprimer()
            MsgBox("le passage de l'an: " & AnFin & " à l'année: " & année & " est bien effectué ! Bon courage ")
            FEnvoi.Timer1.Enabled = False
            FEnvoi.Hide()

        End If

        Me.Hide()
        dateJr = Today
        ' From December 20 onward, a reminder to sell currencies and print the documents is shown.
        ' On January 1, a greeting is shown.
        If DateAndTime.Day(dateJr) >= 20 And Month(dateJr) = 12 Then
            MsgBox("Céder les devises avant le nouveau an et Imprimer les documents et les commissions avant la fin du mois ! لا تتركوا بيع العملات للسنة القادمة ")
        End If
        If DateAndTime.Day(dateJr) = 1 And Month(dateJr) = 1 Then
            MsgBox("Bonne année avec grand succé  سنة سعيدة مملوءة بالنجاح ")
        End If

        nActiv = False

    End Sub

End Class
