Imports System.Diagnostics

''' <summary>The Access stand-in and the typed DataSet, through the program's own OleDb code paths.</summary>
Public Class DataTests
    Private Shared ReadOnly Fm As Lornefen.My.MyProject.MyForms = Lornefen.My.MyProject.Forms
    Private Shared ReadOnly Yr As String = Today.ToString("yyyy")

    ''' <summary>The menu, shown as the program shows it once started (the start opens cnx).</summary>
    Friend Shared Function Menu() As Lornefen.FMenu
        Lornefen.Module1.connect17()
        Fm.FMenu.Show()
        Pump(200)
        Return Fm.FMenu
    End Function

    Friend Shared Sub Pump(ms As Integer)
        Dim sw = Stopwatch.StartNew()
        While sw.ElapsedMilliseconds < ms
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    <Fact>
    Public Sub AnIdSavedLowerCaseOnTheBlackListStopsAPurchase()
        FreshDatabases()
        Answering(Sub() Menu().ListeNoireToolStripMenuItem.PerformClick())
        Dim f = Fm.FListN
        Dim table = CType(f.ListeNoireBindingSource.List, DataView).Table
        Dim row = table.NewRow()
        row("Nom") = "SUSPECT" : row("CIN") = "ab123456"
        table.Rows.Add(row)
        Answering(Sub() f.ListeNoireBindingNavigatorSaveItem.PerformClick())
        f.Close()
        Assert.Equal("ab123456", Sql("select CIN from ListeNoire where Nom = 'SUSPECT'"))

        ' FAchat looks the typed ID up with "select * from ListeNoire where UCase(CIN)= ?" on Enter.
        Dim achat = Fm.FAchat
        achat.TIdentifiant.Text = "AB123456"
        Answering(Sub() GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                      Invoke(achat.TIdentifiant, {New KeyPressEventArgs(ChrW(13))}))
        achat.Dispose()
        Fm.FMenu.Hide()
        Assert.Contains("Cette personne est dans la liste Noire !!!", Said)
    End Sub

    <Fact>
    Public Sub RecalculCoursAAveragesTheEarlierPurchasesOfTheSameCurrency()
        FreshDatabases()
        ' "select * from Achat where CDate(DateO)<=? and Ordre=? Order by Num DESC" for the sale of the 10th:
        ' the euro purchases of the 9th and 10th count, not the one of the 11th nor the dollar one.
        Sql("insert into Achat (DateO, Ordre, CodeD, CoursAppliqué) values " &
            $"('{Yr}-03-09 00:00:00', 0, 'EUR', 10), ('{Yr}-03-10 00:00:00', 0, 'EUR', 11), " &
            $"('{Yr}-03-11 00:00:00', 0, 'EUR', 20), ('{Yr}-03-09 00:00:00', 1, 'USD', 9)")
        Sql($"insert into Vente (DateO, Ordre, CodeD, MontantVendu, CoursAppliqué, CoursA) values ('{Yr}-03-10 00:00:00', 0, 'EUR', 100, 11.5, 0)")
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
        Sql($"insert into Achat (DateO, NumBorderau, NumBT) values ('{t} 09:15:00', 7, 'A00007'), ('{y} 00:00:00', 3, 'A00003'), ('{t} 10:40:00', 9, 'A00009')")
        Sql($"insert into Vente (DateO, NumBorderau, NumBT) values ('{t} 00:00:00', 4, 'V00004'), ('{t} 11:00:00', 8, 'V00008')")
        Answering(Sub() Menu().OrdBJToolStripMenuItem.PerformClick())
        Fm.FMenu.Hide() : Fm.FAchat.Dispose() : Fm.FVente.Dispose()
        Assert.Contains("C bon!", Said)
        Dim suffix = "/" & Yr.Substring(2)
        Assert.Equal("7 A00007" & suffix & ",3 A00003,8 A00008" & suffix, Sql("select group_concat(cast(NumBorderau as int) || ' ' || NumBT, ',') from (select * from Achat order by Num)"))
        Assert.Equal("4 V00004" & suffix & ",5 V00005" & suffix, Sql("select group_concat(cast(NumBorderau as int) || ' ' || NumBT, ',') from (select * from Vente order by Num)"))
        Assert.Equal("8 5", Sql("select cast(nachat as int) || ' ' || cast(nvente as int) from Nbre"))
    End Sub
End Class
