''' <summary>The monthly statements: FMenu's "Imprimés Mensuels" runs FRelevM's routines, then opens the eight screens.</summary>
Public Class StatementTests
    Implements IDisposable
    ''' <summary>
    ''' The program's own default form instances, so the tests reach the very screens that the
    ''' menu's button opens and fills.
    ''' </summary>
    Private Shared ReadOnly Fm As Lornefen.My.MyProject.MyForms = Lornefen.My.MyProject.Forms
    ''' <summary>
    ''' Prefix of a December date this year: appending one day digit and a time, as D &amp; "3
    ''' 00:00:00", gives the third of December at midnight, so it only serves days 1 to 9.
    ''' </summary>
    Private Shared ReadOnly D As String = Today.Year & "-12-0"

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit disposes each test's class instance once that test ends, so Screens.CloseAll runs
        ' after every test.
        Screens.CloseAll()
    End Sub

    ''' <summary>The rows a statement screen's report viewer shows.</summary>
    Friend Shared Function Shown(f As Form) As Integer
        ' Single throws unless the form holds exactly one report viewer and that viewer exactly
        ' one grid, so a screen built otherwise fails the test instead of counting zero.
        Dim viewer = f.Controls.OfType(Of Microsoft.Reporting.WinForms.ReportViewer)().Single()
        Return viewer.Controls.OfType(Of DataGridView)().Single().Rows.Count
    End Function

    <Fact>
    Public Sub ImprimesMensuelsOfDecemberFillsTheStatementsAndOpensTheirScreens()
        ' Every database is rebuilt from its SQL first, so rows another test inserted cannot reach
        ' these sums.
        FreshDatabases()
        ' Euro purchases of December by tourists (cedant 100) count; November's and a slip in error do not.
        Sql("insert into Achat (DateO, Ordre, CodeD, Codecedant, MontantAcheté, ContreValDH, Err) values " &
            "(?, 0, 'EUR', '100', 100, 1085, 0), (?, 0, 'EUR', '100', 200, 2180, 0), (?, 0, 'EUR', '100', 400, 4400, 0), (?, 0, 'EUR', '100', 800, 8800, 1)",
            values:={D & "3 00:00:00", D & "5 00:00:00", Today.Year & "-11-20 00:00:00", D & "6 00:00:00"})
        ' One sale for each dotation state: 301 (FDot1), 305 (FDot2), 320 (FDot3), 310 (FDot4).
        Sql("insert into Vente (DateO, Ordre, CodeD, CodeDot, Client, MontantVendu, ContreValDH, Mineur, CND, Err) values " &
            "(?, 0, 'EUR', '301', 'A', 10, 110, 'N', 1, 0), (?, 0, 'EUR', '305', 'B', 20, 220, 'N', 1, 0), " &
            "(?, 0, 'EUR', '320', 'C', 30, 330, 'N', 1, 0), (?, 0, 'EUR', '310', 'D', 40, 440, 'N', 1, 0)", values:={D & "4 00:00:00", D & "4 00:00:00", D & "4 00:00:00", D & "4 00:00:00"})
        Sql("insert into Banque (DateO, Ordre, CodeD, Client, Pièce, MontantVendu, ContreValDH) values (?, 0, 'EUR', 'ATTIJARIWAFA BANK', 'AWB', 50, 545)", values:={D & "7 00:00:00"})

        ' The month input box gets the reply "12", and Pump(300) lets the screens the button
        ' opened run before the assertions read the tables.
        Answering(Sub()
                      Menu().BImprimM.PerformClick()
                      Pump(300)
                  End Sub, "12")
        Fm.FMenu.Hide()

        ' Only December's slips of cedant 100 with Err = 0 count: 100 + 200 = 300 euros and 1085 +
        ' 2180 = 3265 dirhams, while November's 400 and the 800 marked Err = 1 stay out.
        Assert.Equal("300 3265", Sql("select cast(MAEuro as int) || ' ' || cast(ContValDH as int) from RelMensuelAch where CodeDot = '100'"))
        Assert.Equal(7L, Sql("select count(*) from RelMensuelAch"))
        ' December's EUR recap line pairs purchases with sales: MTA 300 and CVA 3265 as above, MTV
        ' 10 + 20 + 30 + 40 = 100 and CVV 110 + 220 + 330 + 440 = 1100.
        Assert.Equal("300 100 3265 1100", Sql("select cast(MTA as int) || ' ' || cast(MTV as int) || ' ' || cast(CVA as int) || ' ' || cast(CVV as int) from Recap where CodeD = 'EUR' and Mois = 12"))
        Assert.Equal("7 EUR 50", Sql("select CodeBnk || ' ' || CodeDevise || ' ' || cast(MontantDevise as int) from ReleveBnk"))
        ' Each of the eight screens must be open and list at least one row, and each is closed as
        ' soon as it is checked.
        For Each f As Form In {Fm.FRelVP, Fm.FRelAP, Fm.FDot1, Fm.FDot2, Fm.FDot3, Fm.FDot4, Fm.FRecap, Fm.FRelevBNK}
            Assert.True(f.Visible, f.Name)
            Assert.True(Shown(f) > 0, f.Name)
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub LastYearsSlipsOfTheSameMonthStayOutOfTheStatements()
        FreshDatabases()
        ' Last year's December (copied in by WindowsApplication1) beside this year's.
        Dim L As String = (Today.Year - 1) & "-12-0"
        Sql("insert into Achat (DateO, Ordre, CodeD, Codecedant, MontantAcheté, ContreValDH, Err) values (?, 0, 'EUR', '100', 100, 1085, 0), (?, 0, 'EUR', '100', 400, 4400, 0)",
            values:={D & "3 00:00:00", L & "3 00:00:00"})
        Sql("insert into Vente (DateO, Ordre, CodeD, CodeDot, Client, MontantVendu, ContreValDH, Mineur, CND, Err) values (?, 0, 'EUR', '301', 'A', 10, 110, 'N', 1, 0), (?, 0, 'EUR', '301', 'B', 20, 220, 'N', 1, 0)",
            values:={D & "4 00:00:00", L & "4 00:00:00"})
        Sql("insert into Banque (DateO, Ordre, CodeD, Client, Pièce, MontantVendu, ContreValDH) values (?, 0, 'EUR', 'ATTIJARIWAFA BANK', 'AWB', 50, 545), (?, 0, 'EUR', 'ATTIJARIWAFA BANK', 'AWB', 70, 763)",
            values:={D & "7 00:00:00", L & "7 00:00:00"})
        Answering(Sub()
                      Menu().BImprimM.PerformClick()
                      Pump(300)
                  End Sub, "12")
        Fm.FMenu.Hide()
        ' Only this year's purchase counts: 100 and 1085, not 100 + 400.
        Assert.Equal("100 1085", Sql("select cast(MAEuro as int) || ' ' || cast(ContValDH as int) from RelMensuelAch where CodeDot = '100'"))
        ' Likewise only the sale of 10 and 110 counts, and last year's 20 and 220 are left out.
        Assert.Equal("10 110", Sql("select cast(MAEuro as int) || ' ' || cast(ContValDH as int) from RelMensuelVent where CodeDot = '301'"))
        ' Client A's sale is this year's with dotation 301, and B's sale from last year must not
        ' be listed.
        Assert.Equal("A", Sql("select group_concat(Nom) from EtatDotation1"))
        ' Only this year's bank slip of 50 appears, not last year's 70.
        Assert.Equal("7 EUR 50", Sql("select CodeBnk || ' ' || CodeDevise || ' ' || cast(MontantDevise as int) from ReleveBnk"))
        ' The sum runs over every recap row, so a stray row from last year would show as 500 or
        ' 30.
        Assert.Equal("100 10", Sql("select cast(sum(MTA) as int) || ' ' || cast(sum(MTV) as int) from Recap"))
    End Sub

    <Fact>
    Public Sub ThePrintButtonPrintsTheStatementShown()
        FreshDatabases()
        ' The amount is not a whole number, so the printed page must carry 1642.5 as written.
        Sql("insert into Achat (DateO, Ordre, CodeD, Codecedant, MontantAcheté, ContreValDH, Err) values (?, 0, 'EUR', '100', 150, 1642.5, 0)", values:={D & "3 00:00:00"})
        Answering(Sub()
                      Menu().BImprimM.PerformClick()
                      Pump(300)
                  End Sub, "12")
        ' The first item of the tool strip in the purchases screen's viewer is taken as its print
        ' button.
        Dim viewer = Fm.FRelAP.Controls.OfType(Of Microsoft.Reporting.WinForms.ReportViewer)().Single()
        ' The mark is set one second back, so a PDF stamped in the same second as the click is not
        ' missed.
        Dim since = Now.AddSeconds(-1)
        viewer.Controls.OfType(Of ToolStrip)().Single().Items(0).PerformClick()
        ' A page in the printer's folder, written since, with the figures the screen shows.
        Dim text = Function(pdf As String) Process.Start(New ProcessStartInfo("pdftotext", pdf & " -") With {.UseShellExecute = False, .RedirectStandardOutput = True}).StandardOutput.ReadToEnd()
        Dim dir = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF") ' cups-pdf makes it on its first job
        ' The check passes once some PDF in the folder, written after that mark, has text holding
        ' both figures; pdftotext with "-" writes that text to standard output, which is read here
        ' in full.
        Assert.True(Screens.WaitFor(Function() IO.Directory.Exists(dir) AndAlso IO.Directory.GetFiles(dir, "*.pdf").Any(
            Function(pdf) IO.File.GetLastWriteTime(pdf) > since AndAlso text(pdf).Contains("MAEuro = 150 ;") AndAlso text(pdf).Contains("ContValDH = 1642.5 ;"))), "no statement printed")
    End Sub

    <Fact>
    Public Sub AMonthOutsideOneToTwelveMakesNoStatement()
        FreshDatabases()
        Sql("insert into Achat (DateO, Ordre, CodeD, Codecedant, MontantAcheté, ContreValDH) values (?, 0, 'EUR', '100', 100, 1085)", values:={D & "3 00:00:00"})
        ' Month 13 is answered and no Pump follows, because no statement is expected to open or be
        ' filled.
        Answering(Sub() Menu().BImprimM.PerformClick(), "13")
        Fm.FMenu.Hide()
        ' RelMensuelAch stays empty even though a December purchase exists, and the purchases
        ' screen stays hidden.
        Assert.Equal(0L, Sql("select count(*) from RelMensuelAch"))
        Assert.False(Fm.FRelAP.Visible)
    End Sub
End Class
