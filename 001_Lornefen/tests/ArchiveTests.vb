Imports System.IO

''' <summary>FArchi on a past year's database (&lt;folder&gt;\&lt;year&gt;\ChangeG.mdb): its journal, the curves of
''' three years (FCourbe) and the reprint of a range of purchase slips.</summary>
Public Class ArchiveTests
    ''' <summary>
    ''' The program's default form instances, so each test drives and inspects the same screens the
    ''' menu opens, not new copies.
    ''' </summary>
    Private ReadOnly Forms As Lornefen.My.MyProject.MyForms = Lornefen.My.MyProject.Forms
    ''' <summary>
    ''' Taken from today's date, so the archived year always comes before the year the live database
    ''' holds. Every archive folder in these tests is named from it.
    ''' </summary>
    Private ReadOnly LastYear As Integer = Year(Today) - 1

    ''' <summary>A year's archive made anew from ChangeG.sql, with the given purchases (slip number, month,
    ''' amount in DH) and one sale of 40 EUR in March.</summary>
    Private Shared Sub Archive(y As Integer, ParamArray purchases As Integer()())
        Dim dir = Path.Combine(Application.StartupPath, CStr(y))
        ' The year's folder is removed first, so a test sees only the slips it writes now and none
        ' left by an earlier run.
        If Directory.Exists(dir) Then Directory.Delete(dir, True)
        Directory.CreateDirectory(dir)
        MakeDatabase(dir & "/ChangeG.mdb", "ChangeG.sql")
        For Each p In purchases
            ' Each purchase is {slip number, month, amount in DH}, dated the 10th of that month,
            ' so {1, 3, 1000} becomes slip 1 of March 10.
            Dim d = New Date(y, p(1), 10).ToString("yyyy-MM-dd")
            ' The foreign amount is the DH amount divided by 10 in integers, at a rate of 10. For
            ' example, 1000 DH gives 100 EUR, code "A00001" and time 10:01. This gives five-digit
            ' codes only for the one-digit slip numbers used here.
            Sql("insert into Achat (NumBorderau, NumBT, DateO, Heure, CodeD, Ordre, NatureDevise, MontantAcheté, CoursAppliqué, ContreValDH, Client, Cédants, Err) " &
                "values (?, ?, ?, ?, 'EUR', 0, '1 Euro', ?, 10, ?, ?, 'MR', 0)", y & "/ChangeG.mdb",
                {p(0), "A0000" & p(0), d & " 00:00:00", d & " 10:0" & p(0) & ":00", p(2) \ 10, p(2), "CLIENT" & p(0)})
        Next
        ' Every archived year also gets this one sale, 40 EUR at 11 = 440 DH on March 11, which
        ' the journal and curve totals below count.
        Sql("insert into Vente (NumBorderau, NumBT, DateO, Heure, CodeD, Ordre, NatureDevise, MontantVendu, CoursAppliqué, ContreValDH, Client, Cédants) " &
            "values (1, 'V00001', ?, ?, 'EUR', 0, '1 Euro', 40, 11, 440, 'CLIENTV', 'MR')", y & "/ChangeG.mdb", {y & "-03-11 00:00:00", y & "-03-11 11:00:00"})
    End Sub

    ''' <summary>FArchi opened from the menu (which keeps the connection open), on year y.</summary>
    Private Function Archi(y As Integer) As Lornefen.FArchi
        ' Fetched before the menu runs, so f is the same default instance that the menu item
        ' shows.
        Dim f = Forms.FArchi
        Answering(Sub()
                      Forms.FMenu.Show()
                      Pump(300)
                      Forms.FMenu.ArchivesToolStripMenuItem.PerformClick()
                      Pump(200)
                  End Sub)
        ' The year is chosen only once the menu has shown the form.
        f.CBan.SelectedItem = y
        Return f
    End Function

    <Fact>
    Public Sub APastYearsJournalShowsThatYearsSlips()
        FreshDatabases()
        ' Two March purchases of 1000 and 500 DH, that is 100 and 50 EUR.
        Archive(LastYear, {1, 3, 1000}, {2, 3, 500})
        ' A slip of today in the live database, which must not reach the past year's journal.
        Sql("insert into Achat (NumBorderau, NumBT, DateO, CodeD, Ordre, NatureDevise, MontantAcheté, CoursAppliqué, ContreValDH) " &
            "values (9, 'A00009', date('now', 'localtime') || ' 00:00:00', 'EUR', 0, '1 Euro', 30, 10, 300)")
        Dim f = Archi(LastYear)
        ' Choosing the year moves the end date to that year's 31 December.
        Assert.Equal(New Date(LastYear, 12, 31), f.DT2.Value.Date)
        Answering(Sub()
                      f.BJournal.PerformClick()
                      Pump(300)
                  End Sub)

        ' The archive's two purchases and its sale are listed; slip 9 of the live database is left
        ' out.
        Assert.Equal("A00001 A00002 V00001", Sql("select group_concat(NumBT, ' ') from (select NumBT from tmpachat order by NumBT)"))
        Assert.True(Forms.FJournal23.Visible)
        Assert.Equal(3, CType(Forms.FJournal23.ChangeGDataSet1, DataSet).Tables("Tmpachat").Rows.Count)
        ' Euro totals (Ordre 0) are purchases of 100 + 50 = 150 units and sales of 40.
        Assert.Equal("150|40", Sql("select printf('%g|%g', AchatJ, VenteJ) from TOTDVJ where Ordre = 0"))
        Forms.FJournal23.Hide() : f.Hide() : Forms.FMenu.Hide()
    End Sub

    <Fact>
    Public Sub TheCurvesShowThreeYearsOfMonthlyTotals()
        FreshDatabases()
        ' Three years of data: February of the year before last holds 2000 DH, March of last year
        ' 1000 + 500 DH, and January of the current year 300 DH (inserted two lines below).
        Archive(LastYear - 1, {1, 2, 2000})
        Archive(LastYear, {1, 3, 1000}, {2, 3, 500})
        Sql("insert into Achat (NumBorderau, DateO, CodeD, Ordre, MontantAcheté, CoursAppliqué, ContreValDH) values (1, date('now', 'localtime', 'start of year') || ' 00:00:00', 'EUR', 0, 30, 10, 300)")
        Dim f = Archi(LastYear)
        Answering(Sub()
                      f.Button2.PerformClick()
                      Pump(300)
                  End Sub)

        Assert.Empty(Said)
        ' The curves hold DH values per month: Mois5 for the year before last, Mois9 for last year
        ' and Mois1 for the current year, so February reads 2000|0|0.
        Assert.Equal("2000|0|0", Sql("select printf('%g|%g|%g', Mois5, Mois9, Mois1) from Courbes where Mois = 2"))
        ' March of last year sums 1000 + 500 = 1500, and Mois12 holds 440, the DH value of a March
        ' sale of 40 EUR at 11.
        Assert.Equal("0|1500|0|440", Sql("select printf('%g|%g|%g|%g', Mois5, Mois9, Mois1, Mois12) from Courbes where Mois = 3"))
        Assert.Equal("0|0|300", Sql("select printf('%g|%g|%g', Mois5, Mois9, Mois1) from Courbes where Mois = 1"))
        Dim c = Forms.FCourbe
        Assert.True(c.Visible)
        ' The chosen year is the middle of the three series, with one year before it and one
        ' after.
        Assert.Equal({CStr(LastYear - 1), CStr(LastYear), CStr(LastYear + 1)}, c.Chart1.Series.Select(Function(s) s.LegendText).ToArray())
        Assert.StartsWith("Achats  " & LastYear - 1 & " : 2000", c.Label1.Text)
        Assert.StartsWith("Achats  " & LastYear & " : 1500", c.Label4.Text)
        c.Hide() : f.Hide() : Forms.FMenu.Hide()
    End Sub

    <Fact>
    Public Sub ARangeOfTwoPurchaseSlipsReprintsBoth()
        FreshDatabases()
        ' Defaut is changed before the archive screen opens.
        Sql("update Defaut set PRC = 0, Print = 1")
        ' Three slips are archived, but the range typed below stops at 2, so A00003 must stay out.
        Archive(LastYear, {1, 3, 1000}, {2, 3, 500}, {3, 3, 700})
        Dim f = Archi(LastYear)
        f.RBAch.Checked = True
        f.TBonA.Text = "1" : f.TBonA1.Text = "2"
        Dim shown As New List(Of String)
        ' The print screens can come and go while the click runs, so a 50 ms timer samples every
        ' open FPA in the meantime. It collects each slip code once, in the order first seen.
        Dim watch As New Timer With {.Interval = 50}
        AddHandler watch.Tick, Sub()
                                   For Each p In Application.OpenForms.OfType(Of Lornefen.FPA)()
                                       For Each r As DataRow In CType(p.ChangeGDataSet, DataSet).Tables("Tmpachat").Rows
                                           If Not shown.Contains(CStr(r("NumBT"))) Then shown.Add(CStr(r("NumBT")))
                                       Next
                                   Next
                               End Sub
        watch.Start()
        Answering(Sub() f.BIB.PerformClick())
        watch.Stop()

        ' Exactly the two slips of the range, in slip order.
        Assert.Equal({"A00001", "A00002"}, shown)
        f.Hide() : Forms.FMenu.Hide()
    End Sub

    ''' <summary>"Achats supérieurs à un montant" (Enter in its amount box) lists last year's purchases from that
    ''' amount in FB20; "Valider" with a slip ticked and a client typed prints its declaration and goes back to the menu.</summary>
    <Fact>
    Public Sub ValiderInFB20NamesTheTickedSlipAndPrintsItsDeclaration()
        FreshDatabases()
        ' No purchases here: only the March sale is archived, and the two purchases are inserted
        ' next.
        Archive(LastYear)
        ' 2000 EUR at 10.85 = 21700 DH and 100 EUR at 10.85 = 1085 DH. With the threshold of 500
        ' below, only A00001 passes, whether the amount or its DH value is compared.
        Sql("insert into Achat (NumBorderau, NumBT, DateO, Heure, CodeD, Ordre, NatureDevise, MontantAcheté, CoursAppliqué, ContreValDH, Err) values " &
            "(1, 'A00001', ?, ?, 'EUR', 0, '1 Euro', 2000, 10.85, 21700, 0), (2, 'A00002', ?, ?, 'EUR', 0, '1 Euro', 100, 10.85, 1085, 0)", LastYear & "/ChangeG.mdb",
            {LastYear & "-03-10 00:00:00", LastYear & "-03-10 10:00:00", LastYear & "-03-11 00:00:00", LastYear & "-03-11 11:00:00"})
        ' The count of printed slips is taken first, so the assertion further down sees only a new
        ' print.
        Dim f = Archi(LastYear), b = Forms.FB20, pdfs = Screens.PrintedSlips()
        f.Button6.PerformClick()
        f.TMT.Text = "500"
        ' OnKeyPress is protected, so it is called through reflection. This raises KeyPress with
        ' Enter (char 13) on the amount box without it needing keyboard focus.
        Answering(Sub() GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.TMT, {New KeyPressEventArgs(ChrW(13))}))
        Dim t = CType(b.ChangeGDataSet, DataSet).Tables("Tmpachat")
        Assert.Equal({"A00001"}, t.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("NumBT"))).ToArray())
        Assert.Equal("A00001", b.TmpachatDataGridView.Rows(0).Cells(b.DataGridViewTextBoxColumn41.Index).Value)
        ' Setting Err on the row ticks the slip in the grid.
        t.Rows(0)("Err") = True
        b.Tnom.Text = "ALAMI AHMED" : b.TCIN.Text = "BK123456" : b.Tadresse.Text = "12 RUE X"
        ' The print question is answered "Oui".
        Answering(Sub() b.Button2.PerformClick(), "Oui")

        Assert.Contains("Voulez-vous Imprimer??", Said)
        ' The typed name goes to Client and the identity card number to Autorite, on the slip's
        ' tmpvente row.
        Assert.Equal("ALAMI AHMED|BK123456", Sql("select Client || '|' || Autorite from tmpvente where NumBT = 'A00001'"))
        Assert.True(Screens.WaitFor(Function() Screens.PrintedSlips() > pdfs), "no declaration printed")
        Assert.True(Forms.FMenu.Visible)
        ' Setting a default instance to Nothing disposes it, so the next use builds a new journal
        ' form.
        Forms.FJournal23 = Nothing : f.Hide() : Forms.FMenu.Hide()
    End Sub

    ''' <summary>"Valider" in FB20 moves the ticked slip through tmpvente and back: it keeps the slip's cédant
    ''' and passport, which its declaration prints.</summary>
    <Fact>
    Public Sub ValiderInFB20KeepsTheSlipsCedantAndPassport()
        FreshDatabases()
        Archive(LastYear)
        ' The slip carries cédant 'MRE' and passport 'P123', which must come through the round
        ' trip by way of tmpvente.
        Sql("insert into Achat (NumBorderau, NumBT, DateO, Heure, CodeD, Ordre, NatureDevise, MontantAcheté, CoursAppliqué, ContreValDH, Cédants, Pièce, Err) values " &
            "(1, 'A00001', ?, ?, 'EUR', 0, '1 Euro', 2000, 10.85, 21700, 'MRE', 'P123', 0)", LastYear & "/ChangeG.mdb", {LastYear & "-03-10 00:00:00", LastYear & "-03-10 10:00:00"})
        Dim f = Archi(LastYear), b = Forms.FB20
        f.Button6.PerformClick()
        f.TMT.Text = "500"
        Answering(Sub() GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.TMT, {New KeyPressEventArgs(ChrW(13))}))
        CType(b.ChangeGDataSet, DataSet).Tables("Tmpachat").Rows(0)("Err") = True
        b.Tnom.Text = "ALAMI AHMED" : b.TCIN.Text = "BK123456" : b.Tadresse.Text = "12 RUE X"
        ' Here the print question is answered "Non", so the check below is on the data alone.
        Answering(Sub() b.Button2.PerformClick(), "Non")

        Assert.Equal("MRE|P123", Sql("select Cédants || '|' || Pièce from tmpachat where NumBT = 'A00001'"))
        Forms.FJournal23 = Nothing : f.Hide() : Forms.FMenu.Hide()
    End Sub

    ''' <summary>"Réimprimer un bordereau de vente" twice in a row: the second slip typed is the one put in tmpvente for its print.</summary>
    <Fact>
    Public Sub ASecondSaleSlipReprintedShowsThatSlip()
        FreshDatabases()
        Archive(LastYear)
        ' The last two digits of the year, which these sale slip codes carry as a suffix.
        Dim yy = Mid(CStr(LastYear), 3, 2)
        Sql("insert into Vente (NumBorderau, NumBT, DateO, Heure, CodeD, Ordre, NatureDevise, MontantVendu, CoursAppliqué, ContreValDH, Err) values " &
            "(1, ?, ?, ?, 'EUR', 0, '1 Euro', 40, 11, 440, 0), (2, ?, ?, ?, 'EUR', 0, '1 Euro', 50, 11, 550, 0)", LastYear & "/ChangeG.mdb",
            {"V00001/" & yy, LastYear & "-03-10 00:00:00", LastYear & "-03-10 11:00:00", "V00002/" & yy, LastYear & "-03-11 00:00:00", LastYear & "-03-11 11:00:00"})
        Dim f = Archi(LastYear)
        ' The prompt gets "1", then a second click gets "2". Only slip 2 may be in tmpvente
        ' afterwards, so tmpvente is refilled rather than added to.
        Answering(Sub() f.Button4.PerformClick(), "1")
        Answering(Sub() f.Button4.PerformClick(), "2")

        Assert.Equal("V00002/" & yy, Sql("select group_concat(NumBT, ' ') from tmpvente"))
        f.Hide() : Forms.FMenu.Hide()
    End Sub

    ''' <summary>"Réimprimer un bordereau d'achat" with a slip number that the year does not hold says so.</summary>
    <Fact>
    Public Sub AnUnknownPurchaseSlipToReprintIsSaidNotFound()
        FreshDatabases()
        Archive(LastYear, {1, 3, 1000})
        Dim f = Archi(LastYear)
        ' Slip 9 does not exist in the year; only slip 1 was archived.
        Answering(Sub() f.Button3.PerformClick(), "9")

        ' Exactly one message is expected.
        Assert.Equal({"Bordereau non Trouvé !!"}, Said)
        f.Hide() : Forms.FMenu.Hide()
    End Sub

    ''' <summary>"Récupérer archives" makes the folders 2012 to 2018 and copies into each the purchases of the old
    ''' file c:\Gchange\&lt;year&gt;\Acha&lt;year&gt;.mdb (drive C: is the folder "c:" where the program runs).</summary>
    <Fact>
    Public Sub RecupererArchivesCopiesAnOldYearsPurchases()
        FreshDatabases()
        ' The target folders 2012 to 2018 are removed first, so their existence afterwards comes
        ' from the job.
        For y = 2012 To 2018
            If Directory.Exists(CStr(y)) Then Directory.Delete(CStr(y), True)
        Next
        Directory.CreateDirectory("c:/Gchange/2015")
        File.Delete("c:/Gchange/2015/Acha2015.mdb")
        ' The old file names its date column [date], and the copy must map it onto DateO of the
        ' year's ChangeG.mdb.
        Sql("create table Achat (Num INTEGER PRIMARY KEY AUTOINCREMENT, NumBorderau DOUBLE, NumBT TEXT, [date] DATETIME, Heure DATETIME, " &
            "MontantAcheté DOUBLE, CoursAppliqué DOUBLE, ContreValDH DOUBLE, Ordre TINYINT, NatureDevise TEXT)", "c:/Gchange/2015/Acha2015.mdb")
        ' The old file's only row: 300 EUR at 10.95 = 3285 DH.
        Sql("insert into Achat (NumBorderau, NumBT, [date], Heure, MontantAcheté, CoursAppliqué, ContreValDH, Ordre, NatureDevise) " &
            "values (7, 'A00007', '2015-05-04 00:00:00', '2015-05-04 09:30:00', 300, 10.95, 3285, 0, '1 Euro')", "c:/Gchange/2015/Acha2015.mdb")
        Dim f = Archi(LastYear)
        Answering(Sub() f.Button1.PerformClick())

        Assert.Equal({"Archives récupérés !"}, Said)
        Assert.True(Directory.Exists("2012") AndAlso Directory.Exists("2018"))
        ' The copied row keeps its slip code, date, amount and rate.
        Assert.Equal("A00007|2015-05-04 00:00:00|300|10.95", Sql("select printf('%s|%s|%g|%g', NumBT, DateO, MontantAcheté, CoursAppliqué) from Achat", "2015/ChangeG.mdb"))
        f.Hide() : Forms.FMenu.Hide()
    End Sub

    ''' <summary>The year's euro sale (40 at 11) over 10.96 leaves 1.60 DH; 1000 DKK, rated per 100 units, bought at
    ''' 150 and sold at 155 leave 0.005, the journal scaling the margin of such a currency down twice by 100.</summary>
    <Fact>
    Public Sub APastYearsJournalTotalsTheCommissionOfItsSalesToTheCentime()
        FreshDatabases()
        Archive(LastYear)
        ' Euros are bought at 10.96. DKK, quoted per 100 units, are bought as 1000 at 150 for 1500
        ' DH.
        Sql("insert into Achat (NumBorderau, NumBT, DateO, CodeD, Ordre, NatureDevise, MontantAcheté, CoursAppliqué, ContreValDH, Err) values " &
            "(1, 'A00001', ?, 'EUR', 0, '1 Euro', 100, 10.96, 1096, 0), (2, 'A00002', ?, 'DKK', 6, '100 Couronnes Danoises', 1000, 150, 1500, 0)",
            LastYear & "/ChangeG.mdb", {LastYear & "-03-10 00:00:00", LastYear & "-03-10 00:00:00"})
        ' The DKK sale is 1000 at 155 for 1550 DH; the euro sale, 40 at 11, comes from Archive.
        Sql("insert into Vente (NumBorderau, NumBT, DateO, CodeD, Ordre, NatureDevise, MontantVendu, CoursAppliqué, ContreValDH) " &
            "values (2, 'V00002', ?, 'DKK', 6, '100 Couronnes Danoises', 1000, 155, 1550)", LastYear & "/ChangeG.mdb", {LastYear & "-03-11 00:00:00"})
        Dim f = Archi(LastYear)
        Answering(Sub()
                      f.BJournal.PerformClick()
                      Pump(300)
                  End Sub)

        ' Euro comes first and then DKK, ordered by Ordre 0 and 6. The euro commission is 40 × (11
        ' − 10.96) = 1.60, and three decimals keep 0.005 from rounding away.
        Assert.Equal("1.600|0.005", Sql("select group_concat(printf('%.3f', Commis), '|') from (select Commis from tmpD where ordre in (0, 6) order by ordre)"))
        Forms.FJournal23.Close() : f.Hide() : Forms.FMenu.Hide()
    End Sub
End Class
