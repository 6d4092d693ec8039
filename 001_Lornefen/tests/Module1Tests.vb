Imports System.IO

''' <summary>The shared routines of Module1 that the jobs call (VerifCaisse is in MenuTests). Quitter is left out: its
''' daily copy into Sauv is followed by End, which would stop the test process.</summary>
Public Class Module1Tests
    ''' <summary>
    ''' T and Y are today and yesterday as yyyy-MM-dd text; the tests append " 00:00:00" for DateO
    ''' and a clock time for Heure, and Y gives a row that lies outside today.
    ''' </summary>
    Private Shared ReadOnly T As String = Today.ToString("yyyy-MM-dd")
    Private Shared ReadOnly Y As String = Today.AddDays(-1).ToString("yyyy-MM-dd")

    <Fact>
    Public Sub JourCSVWritesTheDaysSlipsIntoTheDaysFile()
        FreshDatabases()
        Lornefen.Module1.connect17()
        ' The slip dated yesterday must not reach today's file, so two lines are expected: today's
        ' purchase and today's sale.
        Sql("insert into Achat (DateO, Heure, NumBT, CodeD, Client, MontantAcheté, CoursAppliqué, ContreValDH) values " &
            "(?, ?, 'A00001/26', 'EUR', 'ALAMI', 200, 10.5, 2100), (?, ?, 'A00009/26', 'EUR', 'HIER', 100, 10.5, 1050)",
            values:={T & " 00:00:00", T & " 09:30:00", Y & " 00:00:00", Y & " 09:30:00"})
        Sql("insert into Vente (DateO, Heure, NumBT, CodeD, Client, MontantVendu, CoursAppliqué, ContreValDH) values " &
            "(?, ?, 'V00001/26', 'USD', 'BENNANI', 100, 9.9, 990)", values:={T & " 00:00:00", T & " 11:00:00"})
        ' The file is named by today's date as dd-MM-yyyy followed by -0000-v02.csv, in the
        ' application's startup folder.
        Dim file = Path.Combine(Application.StartupPath, Today.ToString("dd-MM-yyyy") & "-0000-v02.csv")
        ' The file is deleted first so that the lines read back come only from this JourCSV call;
        ' File.Delete raises no error when the file is absent.
        IO.File.Delete(file)
        Lornefen.Module1.JourCSV(Today)
        Dim lines = IO.File.ReadAllLines(file)
        Assert.Equal(2, lines.Length)
        ' Fields are separated by semicolons, and each line ends with amount, rate and
        ' counter-value, for example 200 × 10.5 = 2100.
        Assert.Contains(lines, Function(l) l.Contains(";A00001/26;EUR;09:30:00;") AndAlso l.Contains(";ALAMI;") AndAlso l.EndsWith(";200;10.5;2100"))
        Assert.Contains(lines, Function(l) l.Contains(";V00001/26;USD;11:00:00;") AndAlso l.Contains(";BENNANI;") AndAlso l.EndsWith(";100;9.9;990"))
    End Sub

    <Fact>
    Public Sub SupprimerStartsANewYear()
        FreshDatabases()
        ' The journal's row count before the reset; the reset must leave the same count, all with
        ' dates in the new year.
        Dim days = CInt(Sql("select count(*) from Ejournal"))
        Sql("insert into Achat (DateO) values (?)", values:={T & " 00:00:00"})
        Sql("insert into Vente (DateO) values (?)", values:={T & " 00:00:00"})
        Sql("insert into Banque (DateO) values (?)", values:={T & " 00:00:00"})
        Sql("insert into Client (Nom, Montant, Mdot) values ('ALAMI', 5000, 3000)")
        ' Three till rows go in, and only the one holding 3 must survive the reset.
        Sql("insert into Caisse (EUR) values (1), (2), (3)")
        Sql("update Devise set Caisse = 700 where Code = 'EUR'")
        Sql("update Nbre set nachat = 5, nvente = 6, NbreBnk = 2")
        Lornefen.Module1.supprimer()
        Assert.Equal(0L, Sql("select (select count(*) from Achat) + (select count(*) from Vente) + (select count(*) from Banque)"))
        ' The client row is kept, but its Montant and Mdot are set back to 0.
        Assert.Equal("0 0", Sql("select cast(Montant as int) || ' ' || cast(Mdot as int) from Client"))
        Assert.Equal(700.0, CDbl(Sql("select CaisseFin from Devise where Code = 'EUR'")))
        Assert.Equal("3.0", Sql("select group_concat(EUR) from Caisse"))
        Assert.Equal($"0 0 0 {Today.Year}-01-01", Sql("select cast(nachat as int) || ' ' || cast(nvente as int) || ' ' || cast(NbreBnk as int) || ' ' || substr(DateInit, 1, 10) from Nbre"))
        ' Valid = 'N' counts as 1 per row, so a sum equal to the count means no day of the new
        ' journal is validated, and its first day is 1 January.
        Assert.Equal($"{days} {days} {Today.Year}-01-01", Sql("select count(*) || ' ' || sum(Valid = 'N') || ' ' || substr(min(DateJ), 1, 10) from Ejournal"))
        Assert.Equal($"12 12 {Today.Year}", Sql("select count(*) || ' ' || sum(Valid = 'N') || ' ' || min(Annee) from EMensuel"))
    End Sub

    ''' <summary>The year reset makes one journal row a day of the new year, whatever the old journal held.</summary>
    <Fact>
    Public Sub SupprimerAfterAnEmptyJournalStillMakesTheYearsDays()
        FreshDatabases()
        Sql("delete from Ejournal")
        Lornefen.Module1.supprimer()
        ' The expected count is 366 in a leap year and 365 otherwise.
        Assert.Equal(If(Date.IsLeapYear(Today.Year), 366, 365), CInt(Sql("select count(*) from Ejournal")))
    End Sub
End Class
