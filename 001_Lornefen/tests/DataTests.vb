''' <summary>The Access stand-in and the typed DataSet, through the program's own OleDb code paths.</summary>
Public Class DataTests
    Private Shared ReadOnly Fm As Lornefen.My.MyProject.MyForms = Lornefen.My.MyProject.Forms
    Private Shared ReadOnly Yr As String = Today.ToString("yyyy")

    <Fact>
    Public Sub RecalculCoursAAveragesTheEarlierPurchasesOfTheSameCurrency()
        FreshDatabases()
        ' "select * from Achat where CDate(DateO)<=? and Ordre=? Order by Num DESC" for the sale of the 10th:
        ' the euro purchases of the 9th and 10th count, not the one of the 11th nor the dollar one.
        Sql("insert into Achat (DateO, Ordre, CodeD, CoursAppliqué) values (?, 0, 'EUR', 10), (?, 0, 'EUR', 11), (?, 0, 'EUR', 20), (?, 1, 'USD', 9)",
            values:={Yr & "-03-09 00:00:00", Yr & "-03-10 00:00:00", Yr & "-03-11 00:00:00", Yr & "-03-09 00:00:00"})
        Sql("insert into Vente (DateO, Ordre, CodeD, MontantVendu, CoursAppliqué, CoursA) values (?, 0, 'EUR', 100, 11.5, 0)", values:={Yr & "-03-10 00:00:00"})
        Answering(Sub() Menu().Button5.PerformClick())
        Fm.FMenu.Hide()
        Assert.Contains(" cours entregistré c bon   100  0  100", Said)
        Assert.Equal(10.5, CDbl(Sql("select CoursA from Vente")))
        Assert.Equal(100.0, CDbl(Sql("select Total from Vente")))
    End Sub

    <Fact>
    Public Sub OrdreBJRenumbersOnlyTodaysSlips()
        FreshDatabases()
        ' "select * from Achat where datevalue(DateO)= '<today dd/MM/yyyy>'": today's rows whatever their time.
        Dim t = Today.ToString("yyyy-MM-dd")
        Dim y = Today.AddDays(-1).ToString("yyyy-MM-dd")
        Sql("insert into Achat (DateO, NumBorderau, NumBT) values (?, 7, 'A00007'), (?, 3, 'A00003'), (?, 9, 'A00009')", values:={t & " 09:15:00", y & " 00:00:00", t & " 10:40:00"})
        Sql("insert into Vente (DateO, NumBorderau, NumBT) values (?, 4, 'V00004'), (?, 8, 'V00008')", values:={t & " 00:00:00", t & " 11:00:00"})
        Answering(Sub() Menu().OrdBJToolStripMenuItem.PerformClick())
        Fm.FMenu.Hide() : Fm.FAchat.Dispose() : Fm.FVente.Dispose()
        Assert.Contains("C bon!", Said)
        Dim suffix = "/" & Yr.Substring(2)
        Assert.Equal("7 A00007" & suffix & ",3 A00003,8 A00008" & suffix, Sql("select group_concat(cast(NumBorderau as int) || ' ' || NumBT, ',') from (select * from Achat order by Num)"))
        Assert.Equal("4 V00004" & suffix & ",5 V00005" & suffix, Sql("select group_concat(cast(NumBorderau as int) || ' ' || NumBT, ',') from (select * from Vente order by Num)"))
        Assert.Equal("8 5", Sql("select cast(nachat as int) || ' ' || cast(nvente as int) from Nbre"))
    End Sub

    <Fact>
    Public Sub OrdreBJOnADayWithoutSlipsKeepsTheCounters()
        FreshDatabases()
        ' The last purchase (slip 7) and the last sale (slip 4) yesterday.
        Dim y = Today.AddDays(-1).ToString("yyyy-MM-dd")
        Sql("insert into Achat (DateO, NumBorderau, NumBT) values (?, 7, 'A00007')", values:={y & " 09:15:00"})
        Sql("insert into Vente (DateO, NumBorderau, NumBT) values (?, 4, 'V00004')", values:={y & " 10:00:00"})
        Sql("update Nbre set nachat = 7, nvente = 4")
        Answering(Sub() Menu().OrdBJToolStripMenuItem.PerformClick())
        Fm.FMenu.Hide() : Fm.FAchat.Dispose() : Fm.FVente.Dispose()
        Assert.Equal("7 4", Sql("select cast(nachat as int) || ' ' || cast(nvente as int) from Nbre"))
    End Sub
End Class
