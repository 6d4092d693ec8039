''' <summary>Sales of currency to a bank from FMenu's "Banque" (FBank) once a purchase has put euros in the till.</summary>
Public Class BankTests
    Implements IDisposable

    Public Sub New()
        Screens.CloseAll()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Screens.CloseAll()
    End Sub

    <Fact>
    Public Sub ASaleOf100EurosToABankIsSavedWithThatBank()
        Screens.TillWith200Euros()
        Dim b = OpenBank()
        EnterBankSale(b, "100")
        Answering(Sub()
                      b.Button1.PerformClick()
                      Pump(300)
                  End Sub)
        Assert.Contains("Opération enregistrée !", Said)
        Assert.Equal("CDM", Sql("select Client from Banque where MontantVendu = 100"))
        Assert.Equal(100.0, Sql("select Caisse from Devise where Code = 'EUR'"))
        Assert.Equal(50000.0 - 2160.0 + 1200.0, Sql("select Caisse from Devise where Code = 'DH'"))
        Assert.Equal(1L, Sql("select NbreBnk from Nbre"))
    End Sub

    <Fact>
    Public Sub AnAmountAboveTheTillIsRefused()
        Screens.TillWith200Euros()
        Dim b = OpenBank()
        EnterBankSale(b, "300")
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

    ''' <summary>A euro sale to Crédit du Maroc typed in at 12 DH.</summary>
    Private Sub EnterBankSale(b As Lornefen.FBank, amount As String)
        b.CDevise.SelectedIndex = -1
        b.CDevise.SelectedItem = "1 Euro"
        b.CBnk.SelectedItem = "CREDIT DU MAROC"
        b.CoursAppliquéTextBox.Text = "12"
        b.MontantVenduTextBox.Text = amount
    End Sub
End Class
