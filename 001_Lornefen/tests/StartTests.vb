Imports System.IO

''' <summary>The start: the cashier chosen in FUtilis, then FInitier's opening of the day, then FMenu.</summary>
Public Class StartTests
    Private ReadOnly Forms As Lornefen.My.MyProject.MyForms = Lornefen.My.MyProject.Forms

    <Fact>
    Public Sub ValiderWithACashierOpensTheDayOfflineAndShowsTheMenu()
        FreshDatabases()
        Sql("update Devise set Caisse = 700 where Code = 'EUR'")
        ' 30 snapshots already kept (EUR = how many days old): today's makes 31, the oldest goes.
        Sql("WITH RECURSIVE n(d) AS (SELECT 1 UNION ALL SELECT d + 1 FROM n WHERE d < 30) " &
            "INSERT INTO C30j (DateO, Heure, EUR) SELECT date('now', 'localtime', '-' || d || ' day') || ' 00:00:00', date('now', 'localtime', '-' || d || ' day') || ' 08:00:00', d FROM n")
        Lornefen.My.MySettings.Default.UrlConnexion = "http://127.0.0.1:" & Servers.FreePort() & "/"
        Dim f = Forms.FUtilis
        f.Show()
        Assert.Equal({"Caissier1", "Caissier2"}, f.ComboBox1.Items.Cast(Of Object).Select(Function(x) CStr(x)).ToArray())
        f.TextBox1.Text = ""
        Answering(Sub() f.Button1.PerformClick())
        Assert.Equal({"Choisir un utilisateur !!"}, Said)

        f.ComboBox1.SelectedIndex = 1
        Answering(Sub() f.Button1.PerformClick())

        Assert.Equal("Caissier2", CStr(Lornefen.Module1.xutilis))
        Assert.Equal("Pas d'internet", Said.First())
        Assert.True(Forms.FMenu.Visible)
        Assert.False(f.Visible)
        Assert.Equal(700.0, Sql("select CaisseIni from Devise where Code = 'EUR'"))
        Assert.Equal(700.0, Sql("select EUR from C30j where DateO = date('now', 'localtime') || ' 00:00:00'"))
        Assert.Equal(30L, Sql("select count(*) from C30j"))
        Assert.Equal(0L, Sql("select count(*) from C30j where EUR = 30"))
        Servers.CloseStart()
    End Sub

    <Fact>
    Public Sub WithTheCheckAndFtpAnsweringAPendingJournalDayAndMonthAreUploadedAndMarkedSent()
        FreshDatabases()
        Dim day = Today.AddDays(-1), dayText = day.ToString("yyyy-MM-dd") & " 00:00:00"
        ' A month before this one left unsent (in January there is none: the year's first month waits for February).
        Dim month = Today.AddMonths(-1), monthText = month.ToString("yyyy-MM") & "-10 00:00:00"
        Sql("update EMensuel set Valid = 'N' where Mois = ?", values:={month.Month})
        Sql("insert into Achat (NumBorderau, NumBT, DateO, Heure, CodeD, Ordre, NatureDevise, MontantAcheté, CoursAppliqué, ContreValDH, Client, Cédants) " &
            "values (3, 'A00003/26', ?, ?, 'EUR', 0, '1 Euro', 200, 10.95, 2190, 'BENNANI', 'MR')", values:={monthText, monthText})
        Sql("delete from Ejournal where DateJ = ?", values:={dayText})
        Sql("insert into Ejournal (DateJ, Valid) values (?, 'N')", values:={dayText})
        Sql("insert into Achat (NumBorderau, NumBT, DateO, Heure, CodeD, Ordre, NatureDevise, MontantAcheté, CoursAppliqué, ContreValDH, Client, Cédants) " &
            "values (7, 'A00007/26', ?, ?, 'EUR', 0, '1 Euro', 100, 10.5, 1050, 'ALAMI', 'MR')", values:={dayText, day.ToString("yyyy-MM-dd") & " 10:15:00"})
        Dim ftpDir = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "ftp-" & Guid.NewGuid().ToString("N"))).FullName
        Dim webPort = Servers.FreePort(), ftpPort = Servers.FreePort()
        Dim web = Servers.Serve(webPort, "-m http.server " & webPort & " --bind 127.0.0.1", ftpDir)
        Dim ftp = Servers.Serve(ftpPort, "-m pyftpdlib -i 127.0.0.1 -p " & ftpPort & " -w -d " & ftpDir & " -u caisse -P secret")
        Try
            With Lornefen.My.MySettings.Default
                .UrlConnexion = "http://127.0.0.1:" & webPort & "/"
                .FtpEnvoi = "ftp://127.0.0.1:" & ftpPort & "/"
                .FtpUtilisateur = "caisse"
                .FtpMotPasse = "secret"
            End With
            Lornefen.Module1.connect17()
            Answering(Sub() Forms.FInitier.Show())

            Assert.Contains("Journal du: " & day & "  Envoyé avec succé !", Said)
            Assert.Equal("O", Sql("select Valid from Ejournal where DateJ = ?", values:={dayText}))
            Assert.Contains("ALAMI", File.ReadAllText(Path.Combine(ftpDir, day.ToString("dd-MM-yyyy") & "-0000-v02.csv")))
            Assert.True(File.Exists(Path.Combine(ftpDir, day.ToString("dd-MM-yyyy") & "-0000-err.csv")))
            Assert.Equal("O", Sql("select Valid from EMensuel where Mois = ?", values:={month.Month}))
            Assert.Contains(";EUR;200;2190", File.ReadAllText(Directory.GetFiles(ftpDir, "Achat-" & month.ToString("MM") & "-*.csv").Single()))
            Assert.True(Forms.FMenu.Visible)
        Finally
            web.Kill() : ftp.Kill() : Directory.Delete(ftpDir, True)
            Servers.CloseStart()
        End Try
    End Sub

    ''' <summary>An opening that finds the last month of a quarter unsent sends it, then mails that quarter's
    ''' commissions (FCommisP: the figures of tmpD in Trimestre&lt;q&gt;-&lt;year&gt;.pdf) to Defaut's two addresses.</summary>
    <QuarterEndedFact>
    Public Sub AnOpeningAfterAQuartersLastMonthMailsItsCommissions()
        FreshDatabases()
        Dim q = (Month(Today) - 1) \ 3, day = New Date(Year(Today), 3 * q, 10).ToString("yyyy-MM-dd") & " 00:00:00"
        Sql("update EMensuel set Valid = 'N' where Mois = ?", values:={3 * q})
        Sql("insert into Achat (NumBorderau, DateO, CodeD, Ordre, MontantAcheté, CoursAppliqué, ContreValDH) values (1, ?, 'EUR', 0, 200, 10.85, 2170)", values:={day})
        Sql("insert into Vente (NumBorderau, DateO, CodeD, Ordre, MontantVendu, CoursAppliqué, CoursA, ContreValDH) values (1, ?, 'EUR', 0, 120, 10.95, 10.85, 1314)", values:={day})
        Dim pdf = Path.Combine(Application.StartupPath, "Trimestre" & q & "-" & Year(Today) & ".pdf")
        Dim mailDir = Path.Combine(Path.GetTempPath(), "mail-" & Guid.NewGuid().ToString("N")), got = Path.Combine(mailDir, "new")
        File.Delete(pdf)
        Dim webPort = Servers.FreePort()
        Dim web = Servers.Serve(webPort, "-m http.server " & webPort & " --bind 127.0.0.1")
        Dim smtp = Servers.Mailbox(mailDir)
        Try
            With Lornefen.My.MySettings.Default
                .UrlConnexion = "http://127.0.0.1:" & webPort & "/"
                .FtpEnvoi = "ftp://127.0.0.1:" & Servers.FreePort() & "/"
            End With
            Forms.FCommisP = Nothing
            Lornefen.Module1.connect17()
            Answering(Sub()
                          Forms.FInitier.Show()
                          For i = 1 To 100
                              Pump(100)
                              If Directory.Exists(got) AndAlso Directory.GetFiles(got).Length = 2 Then Exit For
                          Next
                      End Sub)

            Assert.Contains("Commis = 12 ;", File.ReadAllText(pdf))
            Dim mails = String.Join("", Directory.GetFiles(got).Select(Function(m) File.ReadAllText(m)))
            Assert.Contains("To: comptable@example.com", mails)
            Assert.Contains("To: siege@example.com", mails)
            Assert.Contains("filename=" & Path.GetFileName(pdf), mails)
        Finally
            web.Kill() : smtp.Kill()
            If Directory.Exists(mailDir) Then Directory.Delete(mailDir, True)
            Forms.FCommisP = Nothing
            Servers.CloseStart()
        End Try
    End Sub

    ''' <summary>A start later on a day already opened (today's C30j snapshot is there) leaves the day's opening cash alone.</summary>
    <Fact>
    Public Sub ASecondOpeningOnTheSameDayKeepsTheDaysOpeningCash()
        FreshDatabases()
        Sql("update Devise set Caisse = 700, CaisseIni = 500 where Code = 'EUR'")
        Sql("insert into C30j (DateO, Heure, EUR) values (date('now', 'localtime') || ' 00:00:00', date('now', 'localtime') || ' 08:00:00', 500)")
        Lornefen.My.MySettings.Default.UrlConnexion = "http://127.0.0.1:" & Servers.FreePort() & "/"
        Lornefen.Module1.connect17()
        Answering(Sub() Forms.FInitier.Show())

        Assert.Equal(500.0, Sql("select CaisseIni from Devise where Code = 'EUR'"))
        Servers.CloseStart()
    End Sub

    ''' <summary>The first start of a year whose last year's folder is already there (without its copy) still copies the database and starts the year.</summary>
    <Fact>
    Public Sub ANewYearWithLastYearsFolderAlreadyThereIsStarted()
        FreshDatabases()
        Sql("update Nbre set DateInit = date('now', 'localtime', 'start of year', '-1 years') || ' 00:00:00'")
        Dim lastYear = Path.Combine(Application.StartupPath, CStr(Year(Today) - 1))
        If Directory.Exists(lastYear) Then Directory.Delete(lastYear, True)
        Directory.CreateDirectory(lastYear)
        Try
            Lornefen.My.MySettings.Default.UrlConnexion = "http://127.0.0.1:" & Servers.FreePort() & "/"
            Lornefen.Module1.connect17()
            Answering(Sub() Forms.FInitier.Show())

            Assert.True(File.Exists(Path.Combine(lastYear, "ChangeG.mdb")))
            Assert.Equal(CStr(Year(Today)), CStr(Sql("select substr(DateInit, 1, 4) from Nbre")))
        Finally
            Directory.Delete(lastYear, True)
            Servers.CloseStart()
        End Try
    End Sub

    ''' <summary>`End` stops the whole process, so the opening with a DateInit two years back runs in a child
    ''' process (YearChild below) and this test reads what it said and what it left.</summary>
    <Fact>
    Public Sub AJumpOfTwoYearsSaysSetTheSystemDateAndStops()
        FreshDatabases()
        Sql("update Nbre set DateInit = date('now', 'localtime', 'start of year', '-2 years') || ' 00:00:00'")
        Dim saidFile = Path.Combine(Application.StartupPath, "said.txt")
        Dim lastYear = Path.Combine(Application.StartupPath, CStr(Year(Today) - 1))
        File.Delete(saidFile)
        If Directory.Exists(lastYear) Then Directory.Delete(lastYear, True)
        Dim psi As New ProcessStartInfo("mono", "xunit.console.exe Lornefen.Tests.dll -noshadow -method Lornefen.Tests.StartTests.YearChild") With {
            .UseShellExecute = False, .WorkingDirectory = Application.StartupPath, .RedirectStandardOutput = True}
        psi.EnvironmentVariables("LORNEFEN_CHILD") = saidFile
        Dim child = Process.Start(psi)
        child.StandardOutput.ReadToEnd()
        Assert.True(child.WaitForExit(120000))

        Assert.Contains("régler la date système !!!", File.ReadAllLines(saidFile))
        Assert.False(Directory.Exists(lastYear))
        Assert.Equal(CStr(Year(Today) - 2), CStr(Sql("select substr(DateInit, 1, 4) from Nbre")))
    End Sub

    <ChildProcessFact>
    Public Sub YearChild()
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() File.WriteAllLines(Environment.GetEnvironmentVariable("LORNEFEN_CHILD"), Said)
        Lornefen.My.MySettings.Default.UrlConnexion = "http://127.0.0.1:" & Servers.FreePort() & "/"
        Lornefen.Module1.connect17()
        Answering(Sub() Forms.FInitier.Show())
    End Sub

    ''' <summary>An opening that mails a quarter's commissions, with no accountant's address in Defaut, mails them to the head office.</summary>
    <QuarterEndedFact>
    Public Sub AnOpeningWithoutTheAccountantsAddressMailsTheCommissionsToTheHeadOffice()
        FreshDatabases()
        Sql("update Defaut set EmailC = ''")
        Sql("update EMensuel set Valid = 'N' where Mois = ?", values:={3 * ((Month(Today) - 1) \ 3)})
        Dim mailDir = Path.Combine(Path.GetTempPath(), "mail-" & Guid.NewGuid().ToString("N")), got = Path.Combine(mailDir, "new")
        Dim webPort = Servers.FreePort()
        Dim web = Servers.Serve(webPort, "-m http.server " & webPort & " --bind 127.0.0.1")
        Dim smtp = Servers.Mailbox(mailDir)
        Try
            With Lornefen.My.MySettings.Default
                .UrlConnexion = "http://127.0.0.1:" & webPort & "/"
                .FtpEnvoi = "ftp://127.0.0.1:" & Servers.FreePort() & "/"
            End With
            Forms.FCommisP = Nothing
            Lornefen.Module1.Defaut() ' the addresses, as the start of the program reads them
            Answering(Sub()
                          Forms.FInitier.Show()
                          WaitFor(Function() Directory.Exists(got) AndAlso Directory.GetFiles(got).Any())
                      End Sub)

            Assert.Contains("To: siege@example.com", File.ReadAllText(Directory.GetFiles(got).First()))
        Finally
            web.Kill() : smtp.Kill()
            If Directory.Exists(mailDir) Then Directory.Delete(mailDir, True)
            Forms.FCommisP = Nothing
            Servers.CloseStart()
        End Try
    End Sub
End Class

''' <summary>A test that runs only in the child process another test starts (for code that ends with `End`).</summary>
Public Class ChildProcessFactAttribute
    Inherits FactAttribute
    Public Sub New()
        If Environment.GetEnvironmentVariable("LORNEFEN_CHILD") Is Nothing Then Skip = "runs in its own process, started by another test (the program ends with End)"
    End Sub
End Class

''' <summary>A test that needs a quarter of this year ended before this month (none from January to March).</summary>
Public Class QuarterEndedFactAttribute
    Inherits FactAttribute
    Public Sub New()
        If Month(Today) <= 3 Then Skip = "no quarter of this year has ended yet"
    End Sub
End Class

''' <summary>Local stand-ins for the hosts the program talks to (python3 servers on free ports), and the
''' start's screens put away so that the next test starts them afresh.</summary>
Friend Module Servers
    Function FreePort() As Integer
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        FreePort = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
    End Function

    ''' <summary>Starts Debian's python3 with args and waits until it answers on port.</summary>
    Function Serve(port As Integer, args As String, Optional dir As String = Nothing) As Process
        Dim p = Process.Start(New ProcessStartInfo("/usr/bin/python3", args) With {.UseShellExecute = False,
            .WorkingDirectory = If(dir, Path.GetTempPath()), .RedirectStandardError = True, .RedirectStandardOutput = True})
        p.BeginErrorReadLine() : p.BeginOutputReadLine()
        For i = 1 To 100
            Try
                Using c As New Net.Sockets.TcpClient("127.0.0.1", port)
                    Return p
                End Using
            Catch ex As Net.Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Throw New Exception("no server on port " & port & ": " & args)
    End Function

    ''' <summary>Starts an SMTP server on a free port that files each mail under mailDir/new, and points the
    ''' program's SMTP settings at it.</summary>
    Function Mailbox(mailDir As String) As Process
        Dim port = FreePort()
        With Lornefen.My.MySettings.Default
            .SmtpServeur = "127.0.0.1" : .SmtpPort = port : .SmtpSsl = False
        End With
        Return Serve(port, "-m aiosmtpd -n -l 127.0.0.1:" & port & " -c aiosmtpd.handlers.Mailbox " & mailDir)
    End Function

    ''' <summary>Disposes FUtilis, FInitier and FEnvoi (their Load runs again next time) and hides the menu.</summary>
    Sub CloseStart()
        With Lornefen.My.MyProject.Forms
            .FUtilis = Nothing : .FInitier = Nothing : .FEnvoi = Nothing
            .FMenu.Hide()
        End With
    End Sub
End Module
