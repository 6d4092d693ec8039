''' <summary>Sales from FMenu's "Vente" (FVente) once a purchase has put euros in the till, and their
''' correction in FModifV.</summary>
Public Class SaleTests
    Implements IDisposable

    ''' <summary>
    ''' As in RatesTests, screens are closed before and after each test, so FVente and FModifV start
    ''' afresh.
    ''' </summary>
    Public Sub New()
        Screens.CloseAll()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Screens.CloseAll()
    End Sub

    <Fact>
    Public Sub ASaleOf100EurosIsSavedAndTheTillsMove()
        Screens.TillWith200Euros()
        Dim v = OpenSale()
        EnterSale(v, "100")
        Answering(Sub()
                      v.Button1.PerformClick()
                      Pump(300)
                  End Sub)
        ' The first sale gets number 1, written as "V00001/" followed by the two-digit year.
        Assert.Equal("V00001/" & Format(Today, "yy"), Sql("select NumBT from Vente"))
        Assert.Equal(100.0, Sql("select MontantVendu from Vente"))
        ' 100 euros at the selling rate of 10.95 gives 100 × 10.95 = 1095 DH.
        Assert.Equal(1095.0, Sql("select ContreValDH from Vente"))
        Assert.Equal(10.95, Sql("select VenteClientèle from Devise where Code = 'EUR'"))
        Assert.Equal(100.0, Sql("select Caisse from Devise where Code = 'EUR'"))
        ' The DH till starts at 50000, loses the 2160 paid for the 200-euro purchase and gains the
        ' 1095 from this sale.
        Assert.Equal(50000.0 - 2160.0 + 1095.0, Sql("select Caisse from Devise where Code = 'DH'"))
    End Sub

    <Fact>
    Public Sub Button6RebuildsOneClientPerNameAndPassport()
        Screens.TillWith200Euros()
        Dim v = OpenSale()
        ' Both sales use the same client, passport and CIN from EnterSale, so Button6 must merge
        ' them into one client.
        For Each amount In {"100", "50"}
            EnterSale(v, amount)
            Answering(Sub()
                          v.Button1.PerformClick()
                          Pump(300)
                      End Sub)
        Next
        Answering(Sub() v.Button6.PerformClick())
        Assert.Contains("ok", Said)
        Assert.Equal(2L, Sql("select count(*) from Vente"))
        Assert.Equal(1L, Sql("select count(*) from Client"))
    End Sub

    <Fact>
    Public Sub ASaleAboveTheTillIsRefused()
        Screens.TillWith200Euros()
        Dim v = OpenSale()
        ' 300 euros is more than the 200 in the till.
        EnterSale(v, "300")
        Answering(Sub() v.Button1.PerformClick())
        ' The refused amount is reset to "0" and the till keeps its 200 euros.
        Assert.Equal("0", v.MontantVenduTextBox.Text)
        Assert.Equal(0L, Sql("select count(*) from Vente"))
        Assert.Equal(200.0, Sql("select Caisse from Devise where Code = 'EUR'"))
        v.Hide()
    End Sub

    <Fact>
    Public Sub AnExpiredPassportIsRefused()
        Screens.TillWith200Euros()
        Dim v = OpenSale()
        EnterSale(v, "100")
        ' The passport expired yesterday, written dd/MM/yyyy.
        v.TDExpP.Text = Format(Today.AddDays(-1), "dd/MM/yyyy")
        Answering(Sub() v.Button1.PerformClick())
        Assert.Contains("Date de validité du Passport expirée !!!", Said)
        Assert.Equal(0L, Sql("select count(*) from Vente"))
        v.Hide()
    End Sub

    <Fact>
    Public Sub ASaleCorrectedInFModifVMovesItsOldLineToVenteErr()
        Screens.TillWith200Euros()
        Dim v = OpenSale()
        EnterSale(v, "100")
        Answering(Sub() v.Button1.PerformClick())
        Dim m = Lornefen.My.MyProject.Forms.FModif
        Dim c = Lornefen.My.MyProject.Forms.FModifV
        Answering(Sub()
                      Menu().SaisieToolStripMenuItem1.PerformClick()
                      Pump(300)
                      m.CBV.SelectedItem = "V00001/" & Format(Today, "yy")
                      m.Button2.PerformClick()
                      Pump(300)
                  End Sub)
        ' FModifV's grid has one row for each row of the devise table.
        Assert.Equal(CInt(Sql("select count(*) from devise")), c.DeviseDataGridView.RowCount)
        c.CDevise.SelectedItem = "1 Euro"
        c.MontantVenduTextBox.Text = "50"
        Answering(Sub()
                      c.Button1.PerformClick()
                      Pump(300)
                  End Sub)
        ' The old 100-euro line goes to venteErr and Vente keeps the corrected 50. The till goes
        ' from 200 − 100 + 100 back up, then down by 50, ending at 150.
        Assert.Equal(100.0, Sql("select MontantVendu from venteErr"))
        Assert.Equal(50.0, Sql("select MontantVendu from Vente"))
        Assert.Equal(150.0, Sql("select Caisse from Devise where Code = 'EUR'"))
    End Sub

    ''' <summary>FMenu's "Vente" clicked: the sale screen, ready for a new slip.</summary>
    Private Function OpenSale() As Lornefen.FVente
        Answering(Sub()
                      Menu().BVente.PerformClick()
                      Pump(400)
                  End Sub)
        Return Lornefen.My.MyProject.Forms.FVente
    End Function

    ''' <summary>A euro sale typed in: the currency picked (its day's rate comes up), client, passport, CIN, amount.</summary>
    Private Sub EnterSale(v As Lornefen.FVente, amount As String)
        ' Clearing the selection first means that picking "1 Euro" is always a change, so the
        ' day's rate comes up even when the euro was already selected.
        v.CDevise.SelectedIndex = -1
        v.CDevise.SelectedItem = "1 Euro"
        v.ClientTextBox.Text = "ALAMI"
        v.TPass.Text = "P123456"
        v.TCNI.Text = "AB123"
        v.MontantVenduTextBox.Text = amount
    End Sub

    <Fact>
    Public Sub TwoRefusedAmountsInFModifVDoNotCallForAnIdentityOnTheRetry()
        Screens.TillWith200Euros()
        Dim v = OpenSale()
        EnterSale(v, "100")
        v.TCNI.Text = "AB"
        Answering(Sub() v.Button1.PerformClick())
        Dim c = Lornefen.My.MyProject.Forms.FModifV
        Answering(Sub()
                      Menu().SaisieToolStripMenuItem1.PerformClick()
                      Pump(300)
                      Lornefen.My.MyProject.Forms.FModif.CBV.SelectedItem = "V00001/" & Format(Today, "yy")
                      Lornefen.My.MyProject.Forms.FModif.Button2.PerformClick()
                      Pump(300)
                  End Sub)
        c.CDevise.SelectedItem = "1 Euro"
        ' 5001 euros (54760.95 DH) is not a multiple of 5: refused twice, then 50 euros.
        For Each amount In {"5001", "5001", "50"}
            c.MontantVenduTextBox.Text = amount
            Answering(Sub()
                          c.Button1.PerformClick()
                          Pump(300)
                      End Sub)
        Next
        ' The message text is compared exactly, including its two spaces before "!!" and the
        ' trailing space.
        Assert.DoesNotContain("Corriger Pièce d'identité  !! ", Said)
        Assert.Equal(50.0, Sql("select MontantVendu from Vente"))
    End Sub
End Class
