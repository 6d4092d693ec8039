Imports System.IO

''' <summary>The rates and settings screens (FModDevise, FDefaut, FEtablis) seen through the next purchase,
''' the rates of the day fetched through FMenu's "BKAM", "Attijari" and "Autres" from local pages,
''' and the sends to the FTP server with the settings' login ("Archiver Site", Quitter, FDownload).</summary>
Public Class RatesTests
    Implements IDisposable

    ''' <summary>
    ''' The constructor and Dispose both call Screens.CloseAll. xUnit builds a new instance for each
    ''' test, so every test starts and ends without screens left open by the one before, even when
    ''' an assertion fails partway through.
    ''' </summary>
    Public Sub New()
        Screens.CloseAll()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Screens.CloseAll()
    End Sub

    <Fact>
    Public Sub RatesSavedInFModDeviseAreTheRatesFAchatProposes()
        ' The counter starts with a euro rate of 11. The 10.85 read back from the purchase at the
        ' end can then only come from the edit saved in FModDevise.
        Screens.Counter(euroRate:=11, dh:=50000)
        Dim d = Lornefen.My.MyProject.Forms.FModDevise
        Answering(Sub()
                      Menu().BDevise.PerformClick()
                      Pump(300)
                  End Sub)
        Dim grid = d.DeviseDataGridView
        ' Rows and cells are found through the bound field name (Column), so the test still works
        ' if the grid's columns are reordered. First throws if no row shows "1 Euro".
        Dim euro = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(Column(grid, "Devise")).Value) = "1 Euro")
        grid.CurrentCell = euro.Cells(Column(grid, "AchatClientèle"))
        ' The value goes through BeginEdit, the editing control and EndEdit, the same path a typed
        ' value takes, so the grid commits it to its bound cell before Button2 saves.
        grid.BeginEdit(True)
        grid.EditingControl.Text = CStr(10.85)
        grid.EndEdit()
        Answering(Sub() d.Button2.PerformClick())
        Assert.Contains("Mise à jour effectuée !", Said)
        Dim f = Screens.OpenPurchase()
        Screens.EnterPurchase(f, "1 Euro", "200", "AB123")
        ' CStr(10.85) formats with the current culture, as CStr did when the rate was typed, so
        ' both sides use the same decimal separator.
        Assert.Equal(CStr(10.85), f.CoursAppliquéTextBox.Text)
        f.Hide()
    End Sub

    <Fact>
    Public Sub TheSlipLayoutChosenInFDefautIsTheSlipScreenAPurchaseOpens()
        Screens.Counter(euroRate:=11, dh:=50000)
        Dim d = Lornefen.My.MyProject.Forms.FDefaut
        Answering(Sub()
                      Menu().DéfaultToolStripMenuItem.PerformClick()
                      Pump(300)
                  End Sub)
        ' BordA and PRC both become "3". The slip asserted below is FPA1B, and FPA must not be the
        ' one shown.
        d.BordA.Text = "3"
        d.PRCTextBox.Text = "3"
        Answering(Sub() d.Button1.PerformClick())
        BuyWithSlip()
        Assert.True(OpenSlip(Of Lornefen.FPA1B)() IsNot Nothing, "FPA1B (layout 3) not shown")
        Assert.Null(OpenSlip(Of Lornefen.FPA)())
        ' Exactly one Achat row, so the purchase behind the slip was saved once.
        Assert.Equal(1L, Sql("select count(*) from Achat"))
    End Sub

    <Fact>
    Public Sub TheOfficeNameSavedInFEtablisIsOnTheNextSlip()
        Screens.Counter(euroRate:=11, dh:=50000)
        ' Layout 3 is written straight into Defaut, so the slip opened is FPA1B, whose report data
        ' is read below.
        Sql("update Defaut set Bord = 3, PRC = 3")
        Dim e = Lornefen.My.MyProject.Forms.FEtablis
        Answering(Sub()
                      Menu().Bsociete.PerformClick()
                      Pump(300)
                  End Sub)
        e.Button2.PerformClick()
        e.NometabTextBox.Text = "CHANGE ATLAS"
        Answering(Sub() e.Button1.PerformClick())
        Assert.Contains("Données enregistrées!", Said)
        e.Hide()
        BuyWithSlip()
        Dim report As Object = Screens.C(OpenSlip(Of Lornefen.FPA1B)(), "ReportViewer1")
        ' The report object is late-bound, so LocalReport is resolved at run time.
        ' ListBindingHelper.GetList turns the first data source's value into its list of rows.
        Dim rows = ListBindingHelper.GetList(report.LocalReport.DataSources(0).Value)
        ' Appending "" before CStr turns a DBNull NomEtab into an empty string instead of
        ' throwing.
        Assert.Contains("CHANGE ATLAS", CType(rows, IEnumerable).Cast(Of DataRowView).Select(Function(r) CStr(r("NomEtab") & "")))
    End Sub

    <Fact>
    Public Sub TheRatesOfAPageFetchedThroughBkamLandInCoursJAndShowInFPrt()
        Screens.Counter(euroRate:=11, dh:=50000)
        ' Every CoursJ row is dated far back. The unreachable-page test at the end checks that
        ' this date stays when the fetch fails.
        Sql("update CoursJ set DateO = '2000-01-01 00:00:00'")
        Dim settings = Lornefen.My.MySettings.Default
        ' The settings object is shared by every test in the process, so the three addresses are
        ' kept here and put back in Finally, even when the fetch or an assertion throws.
        Dim saved = {settings.UrlBcp, settings.UrlBkamBillets, settings.UrlBkamReference}
        Try
            Serving(RatePage(), Sub(url)
                                    ' All three addresses point at the one local page, so
                                    ' whichever of them BKAM reads gets the same rates.
                                    settings.UrlBcp = url : settings.UrlBkamBillets = url : settings.UrlBkamReference = url
                                    Answering(Sub()
                                                  Menu().BKAMToolStripMenuItem.PerformClick()
                                                  Pump(500)
                                              End Sub)
                                End Sub)
            ' RatePage's first currency (j = 0) has k = 0: 10.85 and k = 1: 10.85 + 0.2 = 11.05.
            ' C1 gets the first rate and VB the second.
            Assert.Equal(10.85, Sql("select C1 from CoursJ where Code = 'EUR'"))
            Assert.Equal(11.05, Sql("select VB from CoursJ where Code = 'EUR'"))
            Dim shown = CType(Screens.C(Lornefen.My.MyProject.Forms.FPrt, "DataGridView1"), DataGridView)
            Assert.Contains(shown.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells("Code").Value) = "EUR" AndAlso CDbl(r.Cells("C1").Value) = 10.85)
        Finally
            settings.UrlBcp = saved(0) : settings.UrlBkamBillets = saved(1) : settings.UrlBkamReference = saved(2)
        End Try
    End Sub

    <Fact>
    Public Sub TheRatesOfAPageFetchedThroughAttijariLandInAttija()
        FreshDatabases()
        ' labels:=3 puts three name cells before the eight rates on each row.
        Serving(RatePage(labels:=3), Sub(url)
                                         Lornefen.My.MySettings.Default.UrlAttijari = url
                                         Answering(Sub() Menu().AttijariToolStripMenuItem.PerformClick())
                                     End Sub)
        ' Row Id 1 holds the first currency's first two rates, 10.85 and 11.05, the same numbers
        ' as the BKAM case.
        Assert.Equal(10.85, Sql("select C1 from Attija where Id = 1"))
        Assert.Equal(11.05, Sql("select C2 from Attija where Id = 1"))
    End Sub

    ''' <summary>"Autres" reads columns C to F from sheet row 39 on, the page's 38th currency (29,3500 to 29,9500).</summary>
    <Fact>
    Public Sub TheRatesOfAPageFetchedThroughAutresFillCoursJ18()
        FreshDatabases()
        ' The page has 54 currencies with two name cells each, enough rows for the range "Autres"
        ' reads.
        Serving(RatePage(54, labels:=2), Sub(url)
                                             Lornefen.My.MySettings.Default.UrlAssaref = url
                                             Answering(Sub() Menu().AutresToolStripMenuItem.PerformClick())
                                         End Sub)
        ' These counts and rates are queried in Coursj.mdb, not the default database.
        Assert.Equal(16L, Sql("select count(*) from CoursJ18 where C1 > 0 and C4 > 0", "Coursj.mdb"))
        ' Worked numbers for Ordre 0: the 38th currency is j = 37, so 10.85 + 37 × 0.5 = 29.35. C4
        ' is its fourth rate (k = 3), 29.35 + 3 × 0.2 = 29.95.
        Assert.Equal(29.35, Sql("select C1 from CoursJ18 where Ordre = 0", "Coursj.mdb"))
        Assert.Equal(29.95, Sql("select C4 from CoursJ18 where Ordre = 0", "Coursj.mdb"))
    End Sub

    <Fact>
    Public Sub ArchiverSiteSendsTheDaysFilesWithTheSettingsLogin()
        FreshDatabases()
        Lornefen.Module1.connect17()
        ' FtpServing returns the names of the files left in the server's folder after the menu
        ' click.
        Dim sent = FtpServing(Sub(dir) Answering(Sub() Menu().ArchiverSiteToolStripMenuItem.PerformClick()))
        Servers.CloseStart()
        ' The sent file is named from the day with a two-digit year: "A-", day-month-year, then
        ' "-0000.csv".
        Assert.Contains("A-" & Today.ToString("dd-MM-yy") & "-0000.csv", sent)
    End Sub

    ''' <summary>"Archiver site" run twice on one day sends each purchase once.</summary>
    <Fact>
    Public Sub ArchiverSiteTwiceSendsEachPurchaseOnce()
        FreshDatabases()
        Lornefen.Module1.connect17()
        ' The purchase is dated today, with DateO at midnight and the time of day in Heure, so it
        ' belongs to the day being archived.
        Sql("insert into Achat (DateO, Heure, NumBT, CodeD, Client) values (?, ?, 'A00001/26', 'EUR', 'ALAMI')",
            values:={Today.ToString("yyyy-MM-dd") & " 00:00:00", Today.ToString("yyyy-MM-dd") & " 09:30:00"})
        Dim lines As String() = Nothing
        FtpServing(Sub(dir)
                       Answering(Sub() Menu().ArchiverSiteToolStripMenuItem.PerformClick())
                       Answering(Sub() Menu().ArchiverSiteToolStripMenuItem.PerformClick())
                       ' The file is read inside the step because FtpServing deletes the folder in
                       ' its Finally.
                       lines = File.ReadAllLines(Path.Combine(dir, "A-" & Today.ToString("dd-MM-yy") & "-0000.csv"))
                   End Sub)
        Servers.CloseStart()
        ' After two runs the file holds one line, so the second run does not add the purchase
        ' again.
        Assert.Single(lines)
        Assert.Contains("A00001/26", lines(0))
    End Sub

    ''' <summary>FGRT's "Télécharger" (menu GRT) opens FDownload, which fetches the named file of the FTP folder.</summary>
    <Fact>
    Public Sub FDownloadFetchesAFileOfTheFtpFolder()
        FreshDatabases()
        Lornefen.Module1.connect17()
        Dim mine = Path.Combine(Application.StartupPath, "B-jour.csv")
        ' The local copy is removed first, so the content read at the end can only come from
        ' FDownload.
        File.Delete(mine)
        FtpServing(Sub(dir)
                       ' The file is put in the FTP folder before FDownload opens, so the named
                       ' file is there to fetch.
                       File.WriteAllText(Path.Combine(dir, "B-jour.csv"), "EUR;10.85")
                       Menu().GRTToolStripMenuItem1.PerformClick()
                       Lornefen.My.MyProject.Forms.FGRT.Button3.PerformClick()
                       Dim d = Lornefen.My.MyProject.Forms.FDownload
                       d.TextBox1.Text = "B-jour.csv"
                       Answering(Sub() d.Button1.PerformClick())
                   End Sub)
        Assert.Contains("téléchargé !!!", Said)
        Assert.Equal("EUR;10.85", File.ReadAllText(mine))
    End Sub

    ''' <summary>FInitier's listing of an FTP folder gives the names of its .csv files.</summary>
    <Fact>
    Public Sub FInitiersListingOfTheFtpFolderNamesItsCsvFiles()
        Dim names As String() = Nothing
        FtpServing(Sub(dir)
                       File.WriteAllText(Path.Combine(dir, "A-jour.csv"), "EUR;10.95")
                       File.WriteAllText(Path.Combine(dir, "lisez.txt"), "")
                       ' The login passed here matches the one FtpServing starts its server with.
                       ' The result is caught through the lambda into names.
                       Answering(Sub() names = Lornefen.My.MyProject.Forms.FInitier.GetListNameFiles1(Lornefen.My.MySettings.Default.FtpGRT, "caisse", "secret"))
                   End Sub)
        ' Only the .csv name comes back; lisez.txt in the same folder is left out, and no message
        ' is shown.
        Assert.Equal({"A-jour.csv"}, names)
        Assert.Empty(Said)
    End Sub

    ''' <summary>Quitter sends the day's files, copies ChangeG.mdb into Sauv and ends the program (`End`), so it
    ''' runs in a child process (QuitChild below).</summary>
    <Fact>
    Public Sub QuitterSendsTheDaysFilesKeepsTheDaysCopyAndEnds()
        FreshDatabases()
        ' The Sauv copy is named with a four-digit year, unlike the two-digit year of the sent
        ' file.
        Dim copy = Path.Combine(Application.StartupPath, "Sauv", "ChangeG-" & Today.ToString("dd-MM-yyyy") & ".mdb")
        File.Delete(copy)
        Dim output = ""
        Dim sent = FtpServing(Sub(dir)
                                  ' The child runs xunit.console on this same assembly and only
                                  ' the QuitChild method. It starts in the program's folder, where
                                  ' the databases and Sauv are.
                                  Dim psi As New ProcessStartInfo("mono", "xunit.console.exe Lornefen.Tests.dll -noshadow -method Lornefen.Tests.RatesTests.QuitChild") With {
                                      .UseShellExecute = False, .WorkingDirectory = Application.StartupPath, .RedirectStandardOutput = True}
                                  ' LORNEFEN_CHILD both lifts ChildProcessFact's skip and carries
                                  ' the FTP address. The child has its own settings, which do not
                                  ' hold the port FtpServing chose.
                                  psi.EnvironmentVariables("LORNEFEN_CHILD") = Lornefen.My.MySettings.Default.FtpGRT
                                  Dim child = Process.Start(psi)
                                  ' The redirected output is read to the end before waiting.
                                  ' Waiting first could stall the child once the output pipe
                                  ' fills.
                                  output = child.StandardOutput.ReadToEnd()
                                  Assert.True(child.WaitForExit(120000))
                              End Sub)
        Assert.Contains("A-" & Today.ToString("dd-MM-yy") & "-0000.csv", sent)
        Assert.True(File.Exists(copy))
        ' The runner's closing "Finished:" line is absent because End stopped the child during
        ' QuitChild, before the runner could finish.
        Assert.DoesNotContain("Finished:", output)
    End Sub

    <ChildProcessFact>
    Public Sub QuitChild()
        With Lornefen.My.MySettings.Default
            ' The login matches the server's caisse/secret, and the address is the one the parent
            ' passed in.
            .FtpGRT = Environment.GetEnvironmentVariable("LORNEFEN_CHILD") : .FtpUtilisateur = "caisse" : .FtpMotPasse = "secret"
        End With
        Lornefen.Module1.connect17()
        Answering(Sub() Menu().QuitterToolStripMenuItem.PerformClick())
    End Sub

    ''' <summary>A purchase of 200 euros saved from FAchat, with the slip its settings call for.</summary>
    Private Shared Sub BuyWithSlip()
        Dim f = Screens.OpenPurchase()
        Screens.EnterPurchase(f, "1 Euro", "200", "AB123")
        Answering(Sub()
                      f.Button1.PerformClick()
                      Pump(500)
                  End Sub)
    End Sub

    Private Shared Function OpenSlip(Of T As Form)() As T
        ' Only a visible instance counts, so a hidden form left over does not. It returns Nothing
        ' when none is shown, which the Assert.Null check relies on.
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
    End Function

    Private Shared Function Column(grid As DataGridView, field As String) As Integer
        ' The index is taken from the column whose DataPropertyName is the field. First throws if
        ' no column is bound to it.
        Return grid.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.DataPropertyName = field).Index
    End Function

    ''' <summary>A rate page as the banks publish it: one table, a heading row, then a currency a row: its name in
    ''' the first labels cells, then 8 rates with a decimal comma (the euro first: buying 10,8500, selling 11,0500).</summary>
    Private Shared Function RatePage(Optional rows As Integer = 33, Optional labels As Integer = 1) As String
        ' The heading row uses th cells, so it holds no rates.
        Dim html As New Text.StringBuilder("<html><body><table><tr><th>Devise</th><th>Achat</th><th>Vente</th></tr>")
        For j = 0 To rows - 1
            html.Append("<tr>")
            For k = 1 To labels
                html.Append("<td>Devise " & j & "</td>")
            Next
            For k = 0 To 7
                ' Worked number: j = 1, k = 2 gives 10.85 + 0.5 + 0.4 = 11.75, formatted "11.7500"
                ' and then shown as "11,7500".
                html.Append("<td>" & Format(10.85 + j * 0.5 + k * 0.2, "0.0000").Replace(".", ",") & "</td>")
            Next
            html.Append("</tr>")
        Next
        Return html.Append("</table></body></html>").ToString()
    End Function

    ''' <summary>Runs the step while a local web server serves the page; the step gets the page's address.</summary>
    Private Shared Sub Serving(html As String, stepToRun As Action(Of String))
        ' Each call gets its own folder (a GUID without hyphens), so two pages never share files.
        Dim dir = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "rates-" & Guid.NewGuid().ToString("N"))).FullName
        File.WriteAllText(Path.Combine(dir, "cours.html"), html)
        Dim port = Servers.FreePort()
        ' Python's http.server serves the folder on the free port, bound to loopback only.
        Dim server = Servers.Serve(port, "-m http.server " & port & " --bind 127.0.0.1", dir)
        Try
            stepToRun("http://127.0.0.1:" & port & "/cours.html")
        Finally
            ' The server is killed and awaited before the folder is deleted, so no running process
            ' still holds it.
            server.Kill() : server.WaitForExit() : Directory.Delete(dir, True)
        End Try
    End Sub

    ''' <summary>Runs the step while a local FTP server (login caisse/secret) serves a fresh folder, FtpGRT and the
    ''' settings' login pointed at it; the step gets the folder. Returns the names of the files it then holds.</summary>
    Private Shared Function FtpServing(stepToRun As Action(Of String)) As String()
        Dim dir = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "ftp-" & Guid.NewGuid().ToString("N"))).FullName
        Dim port = Servers.FreePort()
        ' pyftpdlib gets write access (-w), the fresh folder as root and the caisse/secret login
        ' that the settings receive below.
        Dim ftp = Servers.Serve(port, "-m pyftpdlib -i 127.0.0.1 -p " & port & " -w -d " & dir & " -u caisse -P secret")
        Try
            With Lornefen.My.MySettings.Default
                .FtpGRT = "ftp://127.0.0.1:" & port & "/" : .FtpUtilisateur = "caisse" : .FtpMotPasse = "secret"
            End With
            stepToRun(dir)
            ' The file list is taken before Finally deletes the folder.
            Return Directory.GetFiles(dir).Select(Function(f) Path.GetFileName(f)).ToArray()
        Finally
            ftp.Kill() : ftp.WaitForExit() : Directory.Delete(dir, True)
        End Try
    End Function

    <Fact>
    Public Sub BkamWithItsPageUnreachableKeepsCoursJAndItsDate()
        FreshDatabases()
        ' C2 = 10.3 and the old date are the values expected to survive the failed fetch.
        Sql("update CoursJ set C2 = 10.3, DateO = '2000-01-01 00:00:00'")
        Dim settings = Lornefen.My.MySettings.Default
        Dim saved = {settings.UrlBcp, settings.UrlBkamBillets, settings.UrlBkamReference}
        ' FreePort stops its listener before returning, so nothing answers on this port and the
        ' fetch fails.
        Dim url = "http://127.0.0.1:" & Servers.FreePort() & "/cours.html"
        Try
            settings.UrlBcp = url : settings.UrlBkamBillets = url : settings.UrlBkamReference = url
            Answering(Sub()
                          Menu().BKAMToolStripMenuItem.PerformClick()
                          Pump(300)
                      End Sub)
        Finally
            settings.UrlBcp = saved(0) : settings.UrlBkamBillets = saved(1) : settings.UrlBkamReference = saved(2)
        End Try
        Assert.Single(Said)
        ' printf('%g') writes C2 as "10.3" and date() drops the time, so an untouched row reads
        ' "10.3|2000-01-01".
        Assert.Equal("10.3|2000-01-01", Sql("select printf('%g|%s', C2, date(DateO)) from CoursJ where Code = 'EUR'"))
    End Sub
End Class
