Imports System.IO

''' <summary>Purchases from FMenu's "Achat" (FAchat), their slips, and their correction in FModifA.</summary>
Public Class PurchaseTests
    Implements IDisposable

    ''' <summary>
    ''' Each test begins with every screen disposed, so a form left disabled or half-filled by an
    ''' earlier test cannot change its outcome.
    ''' </summary>
    Public Sub New()
        Screens.CloseAll()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Screens.CloseAll()
    End Sub

    <Fact>
    Public Sub APurchaseOf500EurosIsSavedTheTillsMoveAndTheSlipPrints()
        ' The counter starts with a euro buying rate of 10.8 and 50000 DH in the till.
        Screens.Counter(euroRate:=10.8, dh:=50000)
        Sql("update Defaut set Bord = 1")
        ' The count of printed PDFs is taken before the purchase; a slip has printed once the
        ' count grows past it.
        Dim pdfs = Screens.PrintedSlips()
        Dim f = Screens.OpenPurchase()
        Screens.EnterPurchase(f, "1 Euro", "500", "AB123")
        Answering(Sub()
                      f.Button1.PerformClick()
                      Pump(1500)
                  End Sub)
        ' The slip number is A, the purchase counter padded to five digits, a slash and the
        ' two-digit year, so the first slip is A00001 followed by /yy.
        Assert.Equal("A00001/" & Format(Today, "yy"), Sql("select NumBT from Achat"))
        Assert.Equal(500.0, Sql("select MontantAcheté from Achat"))
        ' The counter-value is 500 × 10.8 = 5400 DH, which leaves the DH till at 50000 − 5400 =
        ' 44600.
        Assert.Equal(5400.0, Sql("select ContreValDH from Achat"))
        Assert.Equal(500.0, Sql("select Caisse from Devise where Code = 'EUR'"))
        Assert.Equal(50000.0 - 5400.0, Sql("select Caisse from Devise where Code = 'DH'"))
        ' Printing runs after the click returns, so the test pumps for up to 20 s until a new PDF
        ' appears.
        Assert.True(Screens.WaitFor(Function() Screens.PrintedSlips() > pdfs), "no slip printed")
    End Sub

    <Fact>
    Public Sub ATwoCurrencySlipSavesBothLinesUnderOneNumberEachAtItsRate()
        Screens.Counter(euroRate:=10.8, dh:=50000)
        Sql("update Devise set AchatClientèle = ? where Code = 'GBP'", values:={12.6})
        Dim f = Screens.OpenPurchase()
        ' With RB2 checked, Button1 only adds a line, and both lines are saved together by
        ' Button2.
        f.RB2.Checked = True
        Screens.EnterPurchase(f, "1 Euro", "150", "AB123")
        Answering(Sub() f.Button1.PerformClick())
        Screens.EnterPurchase(f, "1 Livre Sterling", "50", "AB123")
        Answering(Sub() f.Button1.PerformClick())
        Answering(Sub()
                      f.Button2.PerformClick()
                      Pump(300)
                  End Sub)
        Assert.Equal(2L, Sql("select count(*) from Achat where NumBT = ? and NumBorderau = 1", values:={"A00001/" & Format(Today, "yy")}))
        Assert.Equal(50.0, Sql("select Caisse from Devise where Code = 'GBP'"))
        ' Each line is priced at its own currency's rate: 150 × 10.8 = 1620 and 50 × 12.6 = 630,
        ' so 2250 DH leaves the till.
        Assert.Equal(50000.0 - 1620.0 - 630.0, Sql("select Caisse from Devise where Code = 'DH'"))
        Assert.Equal(10.8, Sql("select AchatClientèle from Devise where Code = 'EUR'"))
        Assert.Equal(12.6, Sql("select AchatClientèle from Devise where Code = 'GBP'"))
    End Sub

    <Fact>
    Public Sub ABlacklistedCniIsRefused()
        Screens.Counter(euroRate:=10.8, dh:=50000)
        ' The CNI typed for the purchase is on the blacklist, so the save is refused and neither
        ' Achat nor the EUR till changes.
        Sql("insert into ListeNoire (CIN) values ('ZZ999')")
        Dim f = Screens.OpenPurchase()
        Screens.EnterPurchase(f, "1 Euro", "200", "ZZ999")
        Answering(Sub() f.Button1.PerformClick())
        Assert.Contains("Cette personne est dans la liste Noire !!!", Said)
        Assert.Equal(0L, Sql("select count(*) from Achat"))
        Assert.Equal(0.0, Sql("select Caisse from Devise where Code = 'EUR'"))
        ' The screen is hidden so that it does not stay open over the next step; Dispose then
        ' closes it.
        f.Hide()
    End Sub

    ''' <summary>Notes come in fixed sizes: euros by 5, Swedish crowns (per 100) by 10.</summary>
    <Theory>
    <InlineData("1 Euro", "123")>
    <InlineData("100 Couronnes Suedoises", "15")>
    Public Sub AnAmountNotInWholeNotesIsRefused(devise As String, amount As String)
        Screens.Counter(euroRate:=10.8, dh:=50000)
        ' Without this, only the euro would have a buying rate set by Counter; with it, the
        ' Swedish line has one too.
        Sql("update Devise set AchatClientèle = 120 where Code = 'SEK'")
        Dim f = Screens.OpenPurchase()
        Screens.EnterPurchase(f, devise, amount, "AB123")
        Answering(Sub() f.Button1.PerformClick())
        Assert.Contains("Corriger la somme !!", Said)
        Assert.Equal(0L, Sql("select count(*) from Achat"))
        f.Hide()
    End Sub

    <Fact>
    Public Sub ASlipCorrectedInFModifAMovesItsOldLineToAchatErrAndKeepsItsClient()
        Screens.Counter(euroRate:=10.8, dh:=50000)
        Dim f = Screens.OpenPurchase()
        Screens.EnterPurchase(f, "1 Euro", "200", "AB123")
        Answering(Sub() f.Button1.PerformClick())
        ' FModif picks the slip and FModifA edits it; both are default instances, and the menu
        ' item brings them up.
        Dim m = Lornefen.My.MyProject.Forms.FModif
        Dim a = Lornefen.My.MyProject.Forms.FModifA
        Answering(Sub()
                      Menu().SaisieToolStripMenuItem.PerformClick()
                      Pump(300)
                      m.CBA.SelectedItem = "A00001/" & Format(Today, "yy")
                      m.Button1.PerformClick()
                      Pump(300)
                  End Sub)
        a.CDevise.SelectedItem = "1 Euro"
        a.MontantAchetéTextBox.Text = "100"
        Answering(Sub()
                      a.Button1.PerformClick()
                      Pump(300)
                  End Sub)
        ' The corrected slip's old 200-euro line is kept in AchatErr, Achat now holds the 100-euro
        ' line, and the EUR till falls from 200 to 100.
        Assert.Equal(200.0, Sql("select MontantAcheté from AchatErr"))
        Assert.Equal(100.0, Sql("select MontantAcheté from Achat"))
        Assert.Equal(100.0, Sql("select Caisse from Devise where Code = 'EUR'"))
        ' The client name comes from the original line, because FModifA is not given a client.
        Assert.Equal("ALAMI", Sql("select Client from Achat"))
    End Sub

    <Fact>
    Public Sub ASlipReprintedTwiceShowsItsLineOnce()
        Screens.Counter(euroRate:=10.8, dh:=50000)
        Dim f = Screens.OpenPurchase()
        Screens.EnterPurchase(f, "1 Euro", "200", "AB123")
        Answering(Sub() f.Button1.PerformClick())
        f = Screens.OpenPurchase()
        f.MontantAchetéTextBox.Text = "100"
        ' "1" is given through Answering for each reprint of the slip; asking twice must still
        ' leave one tmpachat row for the slip.
        Answering(Sub() f.Button6.PerformClick(), "1")
        Answering(Sub() f.Button6.PerformClick(), "1")
        Assert.Equal(1L, Sql("select count(*) from tmpachat where NumBT = ?", values:={"A00001/" & Format(Today, "yy")}))
    End Sub

    <Fact>
    Public Sub AKnownClientServedWithoutPassportKeepsTheStoredOne()
        Screens.Counter(euroRate:=10.8, dh:=50000)
        ' The stored client has passport P1234, and the purchase below gives no passport.
        Sql("insert into Client (Nom, CNI, Passport) values ('ALAMI', 'AB123', 'P1234')")
        Dim f = Screens.OpenPurchase()
        f.RB2.Checked = True
        Screens.EnterPurchase(f, "1 Euro", "150", "AB123")
        Answering(Sub() f.Button1.PerformClick())
        Answering(Sub()
                      f.Button2.PerformClick()
                      Pump(300)
                  End Sub)
        Assert.Equal(1L, Sql("select count(*) from Achat"))
        ' Saving the slip must not overwrite the stored passport with the empty field.
        Assert.Equal("P1234", Sql("select Passport from Client where CNI = 'AB123'"))
    End Sub

    <Fact>
    Public Sub AKnownClientServedWithoutPassportInOneCurrencyKeepsTheStoredOne()
        Screens.Counter(euroRate:=10.8, dh:=50000)
        Sql("insert into Client (Nom, CNI, Passport) values ('ALAMI', 'AB123', 'P1234')")
        Dim f = Screens.OpenPurchase()
        Screens.EnterPurchase(f, "1 Euro", "150", "AB123")
        Answering(Sub()
                      f.Button1.PerformClick()
                      Pump(300)
                  End Sub)
        Assert.Equal(1L, Sql("select count(*) from Achat"))
        Assert.Equal("P1234", Sql("select Passport from Client where CNI = 'AB123'"))
    End Sub

    <Fact>
    Public Sub ThePurchaseAfterSlip99999IsNumberedA100000()
        Screens.Counter(euroRate:=10.8, dh:=50000)
        ' The counter already stands at 99999, so the next slip must get six digits, A100000, and
        ' none may be dropped.
        Sql("update Nbre set nachat = 99999")
        Dim f = Screens.OpenPurchase()
        Screens.EnterPurchase(f, "1 Euro", "200", "AB123")
        Answering(Sub()
                      f.Button1.PerformClick()
                      Pump(300)
                  End Sub)
        Assert.Equal("A100000/" & Format(Today, "yy"), Sql("select NumBT from Achat"))
    End Sub

    <Fact>
    Public Sub AClientWithNoAddressDoesNotTakeThePreviousClientsAddress()
        Screens.Counter(euroRate:=10.8, dh:=50000)
        Sql("insert into Client (Nom, CNI, Passport, Adresse) values ('ALAMI', 'AB123', 'P1', 'RABAT'), ('BENNANI', 'CD456', 'P2', NULL)")
        Dim f = Screens.OpenPurchase()
        Dim enter = Sub(cni As String)
                        f.TIdentifiant.Text = cni
                        ' KeyPress cannot be raised from outside a control, so the protected
                        ' OnKeyPress is called by reflection with Enter (character 13), as if the
                        ' cashier had pressed Enter in the field.
                        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.TIdentifiant, {New KeyPressEventArgs(ChrW(13))})
                    End Sub
        enter("AB123")
        enter("CD456")
        Assert.Equal("BENNANI", f.ClientTextBox.Text)
        ' The second client's address is NULL, so the field must end up empty and not keep the
        ' first client's RABAT.
        Assert.Equal("", f.TAdresseC.Text)
    End Sub

    <Fact>
    Public Sub ATwoCurrencySlipChosenForCorrectionShowsItsSecondLine()
        Screens.Counter(euroRate:=10.8, dh:=50000)
        Sql("update Devise set AchatClientèle = ? where Code = 'GBP'", values:={12.6})
        Dim f = Screens.OpenPurchase()
        f.RB2.Checked = True
        Screens.EnterPurchase(f, "1 Euro", "150", "AB123")
        Answering(Sub() f.Button1.PerformClick())
        Screens.EnterPurchase(f, "1 Livre Sterling", "50", "AB123")
        Answering(Sub() f.Button1.PerformClick())
        Answering(Sub()
                      f.Button2.PerformClick()
                      Pump(300)
                  End Sub)
        ' FModif is reached through the menu, as in the correction test; picking the slip alone
        ' must fill in its second line.
        Dim m = Lornefen.My.MyProject.Forms.FModif
        Answering(Sub()
                      Menu().SaisieToolStripMenuItem.PerformClick()
                      Pump(300)
                      m.CBA.SelectedItem = "A00001/" & Format(Today, "yy")
                      Pump(300)
                  End Sub)
        Assert.True(m.GroupBox5.Visible, "second line hidden")
        ' TC2 shows the currency code of the second line, and GroupBox5 holds that line.
        Assert.Equal("GBP", m.TC2.Text)
    End Sub

    <Fact>
    Public Sub ATwoCurrencySlipInFFASavesBothLines()
        Dim f = OpenFFAForSeveralCurrencies()
        For Each line In {"1 Euro|150", "1 Livre Sterling|50"}
            f.CDevise.SelectedItem = line.Split("|"c)(0)
            f.MontantAchetéTextBox.Text = line.Split("|"c)(1)
            Answering(Sub() f.Button1.PerformClick())
        Next
        ' Button2 saves the lines added with Button1, and both must be in Achat.
        Answering(Sub() f.Button2.PerformClick())
        Assert.Equal(2L, Sql("select count(*) from Achat"))
    End Sub

    <Fact>
    Public Sub AnFFASlipSavedAfterAnUnknownSlipWasAskedForKeepsItsLine()
        Dim f = OpenFFAForSeveralCurrencies()
        f.CDevise.SelectedItem = "1 Euro"
        f.MontantAchetéTextBox.Text = "150"
        Answering(Sub() f.Button1.PerformClick())
        ' Button3 asks for a slip number and gets "77", for which there is no slip; the line
        ' already entered must survive this and be saved.
        Answering(Sub() f.Button3.PerformClick(), "77")
        Answering(Sub() f.Button2.PerformClick())
        Assert.Equal(150.0, Sql("select MontantAcheté from Achat"))
    End Sub

    ''' <summary>FFA, the other purchase screen, shown over the menu on a fresh counter, "Plusieurs Devises" chosen.</summary>
    Private Shared Function OpenFFAForSeveralCurrencies() As Lornefen.FFA
        Screens.Counter(euroRate:=10.8, dh:=50000)
        ' The menu is shown first so that FFA opens over it, as it does for the cashier.
        Menu()
        Dim f = Lornefen.My.MyProject.Forms.FFA
        f.Show()
        ' Pump gives the screen time to run its load and timers before RB2 is checked.
        Pump(400)
        f.RB2.Checked = True
        Return f
    End Function
End Class

''' <summary>What the tests of the counter's screens share: a counter set up, the menu shown, a purchase
''' entered as a cashier does, time for the screens' timers.</summary>
Friend Module Screens
    ''' <summary>Fresh databases with the day's euro rates (buying euroRate, selling 10.95) and DH in the till.</summary>
    Sub Counter(euroRate As Double, dh As Double)
        FreshDatabases()
        ' Only the euro gets a rate here; a test that uses another currency sets that rate itself.
        Sql("update Devise set AchatClientèle = ?, VenteClientèle = ? where Code = 'EUR'", values:={euroRate, 10.95})
        Sql("update Devise set Caisse = ? where Code = 'DH'", values:={dh})
    End Sub

    ''' <summary>A counter (euro at 10.8 to buy, 10.95 to sell; 50000 DH) whose till got 200 euros (2160 DH) from a purchase.</summary>
    Sub TillWith200Euros()
        Counter(euroRate:=10.8, dh:=50000)
        Dim f = OpenPurchase()
        EnterPurchase(f, "1 Euro", "200", "AB123")
        Answering(Sub() f.Button1.PerformClick())
        ' The check stops a test from building on a till where the purchase was refused.
        Assert.Equal(200.0, Sql("select Caisse from Devise where Code = 'EUR'"))
    End Sub

    ''' <summary>Every screen is disposed on this thread, before and after each test: a test starts on fresh
    ''' screens (none left disabled or half-way by another), and none is left to the finalizer at the end of
    ''' the run (Mono's toolstrips then call X from the finalizer thread and the run dies).</summary>
    Sub CloseAll()
        Dim forms = Lornefen.My.MyProject.Forms
        Answering(Sub()
                      ' The fields of My.Forms are read, not its properties, because reading a
                      ' property of a form not yet created would create one only to dispose it.
                      For Each fld In forms.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
                          Dim f = TryCast(fld.GetValue(forms), Form)
                          ' Fields that hold something other than a form, that are Nothing, or
                          ' that are already disposed are skipped.
                          If f IsNot Nothing AndAlso Not f.IsDisposed Then f.Dispose()
                      Next
                  End Sub)
    End Sub

    ''' <summary>Pumps until the condition holds (at most 20 s).</summary>
    Function WaitFor(condition As Func(Of Boolean)) As Boolean
        Dim sw = Stopwatch.StartNew()
        ' The condition is polled every 200 ms, and Pump keeps the screens' events and timers
        ' running meanwhile.
        While Not condition() AndAlso sw.ElapsedMilliseconds < 20000
            Pump(200)
        End While
        ' The condition is checked once more, so a condition that becomes true on the last pump
        ' still counts, and a timeout returns False.
        Return condition()
    End Function

    ''' <summary>The PDF files the default printer (cups-pdf) has written so far.</summary>
    Function PrintedSlips() As Integer
        Dim dir = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        ' This counts the *.pdf files in the PDF folder under HOME; if the folder is not there,
        ' the count is 0.
        Return If(Directory.Exists(dir), Directory.GetFiles(dir, "*.pdf").Length, 0)
    End Function

    ''' <summary>A control of a screen by its name (some are Private to their screen).</summary>
    Function C(f As Form, name As String) As Control
        Const all = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.IgnoreCase
        ' A property is tried first, then a field, ignoring case; if the name matches neither,
        ' GetField returns Nothing and GetValue throws NullReferenceException.
        Dim p = f.GetType().GetProperty(name, all)
        If p IsNot Nothing Then Return CType(p.GetValue(f), Control)
        Return CType(f.GetType().GetField(name, all).GetValue(f), Control)
    End Function

    ''' <summary>FMenu's "Achat" clicked: the purchase screen, ready for a new slip.</summary>
    Function OpenPurchase() As Lornefen.FAchat
        Answering(Sub()
                      Menu().BAchat.PerformClick()
                      ' The purchase screen is the FAchat default instance; Pump lets it finish
                      ' opening before the test fills it in.
                      Pump(400)
                  End Sub)
        Return Lornefen.My.MyProject.Forms.FAchat
    End Function

    ''' <summary>A purchase line typed in: the currency picked (its day's rate comes up), client, CNI, amount.</summary>
    Sub EnterPurchase(f As Lornefen.FAchat, devise As String, amount As String, cni As String)
        ' The selection is cleared first, because selecting the item already selected raises no
        ' change event, and the day's rate would then not be loaded again.
        f.CDevise.SelectedIndex = -1
        f.CDevise.SelectedItem = devise
        f.ClientTextBox.Text = "ALAMI"
        f.TIdentifiant.Text = cni
        f.MontantAchetéTextBox.Text = amount
    End Sub
End Module
