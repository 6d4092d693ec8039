''' <summary>Sales of currency to a bank from FMenu's "Banque" (FBank) once a purchase has put euros in the till.</summary>
Public Class BankTests
    Implements IDisposable

    ''' <summary>
    ''' Any screen left open by another test is closed before this one starts.
    ''' </summary>
    Public Sub New()
        Screens.CloseAll()
    End Sub

    ''' <summary>
    ''' Screens are closed again after the test, whatever its outcome, since xUnit calls Dispose
    ''' after each test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Screens.CloseAll()
    End Sub

    <Fact>
    Public Sub TwoSalesInARowToABankAreSlips1And2()
        Screens.TillWith200Euros()
        Dim b = OpenBank()
        ' Each sale is "amount|rate": 100 at 11.55, then 60 at 11.85.
        For Each sale In {"100|11.55", "60|11.85"}
            EnterBankSale(b, "1 Euro", sale.Split("|"c)(0), sale.Split("|"c)(1))
            Answering(Sub()
                          b.Button1.PerformClick()
                          Pump(300)
                      End Sub)
            Assert.Contains("Opération enregistrée !", Said)
        Next
        ' The slips are numbered 1 and 2 in turn, and both go to the bank whose client code is
        ' CDM.
        Assert.Equal("1:100.0:CDM|2:60.0:CDM", Sql("select group_concat(CAST(NumBorderau AS INT) || ':' || MontantVendu || ':' || Client, '|') from Banque"))
        ' 200 − 100 − 60 = 40 euros are left.
        Assert.Equal(40.0, Sql("select Caisse from Devise where Code = 'EUR'"))
        ' After the setup's 2160 DH purchase, the DH till gains 100 × 11.55 = 1155 and 60 × 11.85
        ' = 711. It is compared to 6 decimals.
        Assert.Equal(50000.0 - 2160.0 + 1155.0 + 711.0, CDbl(Sql("select Caisse from Devise where Code = 'DH'")), 6)
        ' The bank slip counter follows the two slips.
        Assert.Equal(2L, Sql("select NbreBnk from Nbre"))
    End Sub

    ''' <summary>"Plusieurs Devises": a euro line, a visit to "Consultation Achat" (which reuses the shared
    ''' adapter), a dollar line; "Enregistrer Tout" posts each line once, on slip 1, from its own till.</summary>
    <Fact>
    Public Sub ASlipOfTwoCurrenciesIsPostedOnceByEnregistrerTout()
        Screens.TillWith200Euros()
        ' A 300-dollar till to sell from.
        Sql("update Devise set Caisse = 300, VenteClientèle = 10.45 where Code = 'USD'")
        Dim b = OpenBank()
        b.RB2.Checked = True
        For Each sale In {"1 Euro|100|11.55", "1 Dollar U.S.A|50|9.9"}
            EnterBankSale(b, sale.Split("|"c)(0), sale.Split("|"c)(1), sale.Split("|"c)(2))
            Answering(Sub()
                          b.Button1.PerformClick()
                          Menu().Button2.PerformClick()
                          Pump(300)
                          b.Activate()
                          Pump(300)
                      End Sub)
        Next
        ' With several currencies, the lines are only held on the screen until "Enregistrer Tout"
        ' is clicked.
        Assert.Equal(0L, Sql("select count(*) from Banque"))
        Answering(Sub() b.Button2.PerformClick())
        Assert.Contains(" Cessions Enregistrées !", Said)
        Assert.Equal("1:EUR:100.0|1:USD:50.0", Sql("select group_concat(CAST(NumBorderau AS INT) || ':' || CodeD || ':' || MontantVendu, '|') from Banque"))
        ' 200 − 100 = 100 euros and 300 − 50 = 250 dollars.
        Assert.Equal("100.0|250.0", Sql("select group_concat(Caisse, '|') from Devise where Code in ('EUR', 'USD')"))
        ' The DH till gains 1155 for the euros plus 50 × 9.9 = 495 for the dollars.
        Assert.Equal(50000.0 - 2160.0 + 1155.0 + 495.0, CDbl(Sql("select Caisse from Devise where Code = 'DH'")), 6)
        ' The next slip number is shown, ready for use.
        Assert.Equal("2", b.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub SupprimerUndoesItsLineAndLeavesTheScreenAsItWas()
        Screens.TillWith200Euros()
        ' Nonzero inter-bank figures, so that undoing them is checked too.
        Sql("update Devise set AchatInter = 500, VenteInter = 5775 where Code = 'EUR'")
        ' Values are rounded to 6 places, so floating remainders from adding and then subtracting
        ' the same value don't break the equality.
        Const tills = "select group_concat(round(Caisse, 6) || ':' || round(Caisse1, 6) || ':' || round(AchatInter, 6) || ':' || round(VenteInter, 6), '|') from Devise where Code in ('EUR', 'DH')"
        Dim before = Sql(tills)
        Dim b = OpenBank()
        EnterBankSale(b, "1 Euro", "100", "11.55")
        Answering(Sub() b.Button1.PerformClick())
        Assert.NotEqual(before, Sql(tills))
        ' The screen moves to dollars with no amount before Supprimer. The euro line is still the
        ' one deleted, and the dollar choice stays afterwards.
        EnterBankSale(b, "1 Dollar U.S.A", "", "9.9")
        Answering(Sub() b.Button4.PerformClick(), "Oui")
        Assert.Contains("Bon Supprimé!", Said)
        Assert.Equal(0L, Sql("select count(*) from Banque"))
        Assert.Equal(before, Sql(tills))
        Assert.Equal("USD", Lornefen.Module1.xcodeD)
    End Sub

    <Fact>
    Public Sub AnAmountAboveTheTillIsRefused()
        Screens.TillWith200Euros()
        Dim b = OpenBank()
        EnterBankSale(b, "1 Euro", "300", "11.55")
        ' 300 exceeds the 200 in the till, so the amount box is reset to 0 as soon as it is typed.
        Assert.Equal("0", b.MontantVenduTextBox.Text)
        Answering(Sub()
                      b.Button1.PerformClick()
                      Pump(300)
                  End Sub)
        Assert.Equal(0L, Sql("select count(*) from Banque where MontantVendu > 0"))
        Assert.Equal(200.0, Sql("select Caisse from Devise where Code = 'EUR'"))
        b.Hide()
    End Sub

    ''' <summary>FMenu's "Banque" clicked: the bank sale screen, ready for a new slip.</summary>
    Private Function OpenBank() As Lornefen.FBank
        Answering(Sub()
                      Menu().BBanque.PerformClick()
                      Pump(400)
                  End Sub)
        Return Lornefen.My.MyProject.Forms.FBank
    End Function

    ''' <summary>A sale to Crédit du Maroc typed in: currency, amount, rate.</summary>
    Private Sub EnterBankSale(b As Lornefen.FBank, devise As String, amount As String, rate As String)
        ' The selection is cleared first, because setting the item that is already selected raises
        ' no change in a ComboBox. This way each call picks the currency afresh.
        b.CDevise.SelectedIndex = -1
        b.CDevise.SelectedItem = devise
        b.CBnk.SelectedItem = "CREDIT DU MAROC"
        b.CoursAppliquéTextBox.Text = rate
        b.MontantVenduTextBox.Text = amount
    End Sub
End Class
