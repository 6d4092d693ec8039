''' <summary>The menu's "Consultation Vente" (FConsV) and "Consultation Achat" (FConsA): the day's slips in a grid, and
''' the client's details corrected through "Actualiser"; the month's list printed.</summary>
Public Class ConsultationTests
    Implements IDisposable

    ''' <summary>
    ''' Every test starts from closed screens and fresh databases.
    ''' </summary>
    Public Sub New()
        Screens.CloseAll()
        FreshDatabases()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Screens.CloseAll()
    End Sub

    ''' <summary>The rows a grid shows, its new-row line left out.</summary>
    Private Shared Function Shown(grid As DataGridView) As Integer
        ' A grid that lets users add rows shows one empty line at the end, which is not a slip.
        Return grid.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow)
    End Function

    ''' <summary>A user types into a box, then clicks a button (the box loses the focus first).</summary>
    Private Shared Sub Correct(box As TextBox, text As String, button As Button)
        ' A bound text box writes to its data when it validates, and that happens as focus leaves
        ' it. Setting Text and clicking without moving the focus would skip that step.
        box.Focus()
        box.Text = text
        button.Focus()
        button.PerformClick()
    End Sub

    <Fact>
    Public Sub ConsultationVenteShowsEverySaleAndCorrectsTheLatest()
        ' Three sales of today, 1 EUR each, at 08:00, 09:00 and 10:00, so C is the latest.
        For Each s In {"A|08:00|10.85", "B|09:00|21.7", "C|10:00|32.55"}
            Dim p = s.Split("|"c)
            Sql("insert into Vente (DateO, Heure, Ordre, CodeD, Client, MontantVendu, ContreValDH, Err) values (?, ?, 0, 'EUR', ?, 1, ?, 0)",
                values:={Today.ToString("yyyy-MM-dd 00:00:00"), Today.ToString("yyyy-MM-dd ") & p(1) & ":00", p(0), Val(p(2))})
        Next
        Menu().Button1.PerformClick()
        Pump(500)
        Dim f = Lornefen.My.MyProject.Forms.FConsV
        Assert.Equal(3, Shown(f.VenteDataGridView))
        ' The detail boxes open on the latest sale.
        Assert.Equal("C", f.ClientTextBox.Text)
        Correct(f.ClientTextBox, "CLIENT C", f.Button9)
        ' Only C's row changes; the others keep their names, in insertion order.
        Assert.Equal("A B CLIENT C", Sql("select group_concat(Client, ' ') from (select Client from Vente order by Num)"))
    End Sub

    <Fact>
    Public Sub ConsultationAchatShowsEveryPurchaseAndCorrectsTheLatest()
        ' Two purchases, where B at 09:00 is the latest and is the one corrected.
        For Each s In {"A|08:00|10.95", "B|09:00|21.9"}
            Dim p = s.Split("|"c)
            Sql("insert into Achat (DateO, Heure, Ordre, CodeD, Client, MontantAcheté, ContreValDH, Err) values (?, ?, 0, 'EUR', ?, 1, ?, 0)",
                values:={Today.ToString("yyyy-MM-dd 00:00:00"), Today.ToString("yyyy-MM-dd ") & p(1) & ":00", p(0), Val(p(2))})
        Next
        Menu().Button2.PerformClick()
        Pump(500)
        Dim f = Lornefen.My.MyProject.Forms.FConsA
        Assert.Equal(2, Shown(f.AchatDataGridView))
        Correct(f.ClientTextBox, "CLIENT B", f.Button9)
        Assert.Equal("A CLIENT B", Sql("select group_concat(Client, ' ') from (select Client from Achat order by Num)"))
    End Sub

    <Fact>
    Public Sub ImprimerListsTheChosenMonthOfThisYearOnly()
        ' The same purchase today and one year earlier, both in the same month.
        For Each d In {Today, Today.AddYears(-1)}
            Sql("insert into Achat (DateO, Heure, Ordre, CodeD, Client, MontantAcheté, ContreValDH, Err) values (?, ?, 0, 'EUR', 'A', 1, 10.95, 0)",
                values:={d.ToString("yyyy-MM-dd 00:00:00"), d.ToString("yyyy-MM-dd 08:00:00")})
        Next
        Menu().Button2.PerformClick()
        Pump(500)
        Dim f = Lornefen.My.MyProject.Forms.FConsA
        ' The month's radio button is found by name, for example "RB5" for May.
        CType(f.GroupBox1.Controls("RB" & Today.Month), RadioButton).Checked = True
        f.Button3.PerformClick()
        Pump(500)
        ' Only this year's row is listed with its value.
        Assert.Equal(1L, Sql("select count(*) from tmpachat where ContreValDH is not null"))
    End Sub

    <Fact>
    Public Sub ImprimerListsTheChosenMonthsSalesOfThisYearOnly()
        For Each d In {Today, Today.AddYears(-1)}
            Sql("insert into Vente (DateO, Heure, Ordre, CodeD, Client, MontantVendu, ContreValDH, Err) values (?, ?, 0, 'EUR', 'A', 1, 10.85, 0)",
                values:={d.ToString("yyyy-MM-dd 00:00:00"), d.ToString("yyyy-MM-dd 08:00:00")})
        Next
        Menu().Button1.PerformClick()
        Pump(500)
        Dim f = Lornefen.My.MyProject.Forms.FConsV
        CType(f.GroupBox1.Controls("RB" & Today.Month), RadioButton).Checked = True
        f.Button3.PerformClick()
        Pump(500)
        Assert.Equal(1L, Sql("select count(*) from tmpvente where ContreValDH is not null"))
    End Sub

    <Fact>
    Public Sub ImprimerAgainAfterTheListKeepsTheChosenMonth()
        ' A fixed month of this year, so the test does not depend on today's month.
        Dim may = New Date(Today.Year, 5, 15)
        Sql("insert into Vente (DateO, Heure, Ordre, CodeD, Client, MontantVendu, ContreValDH, Err) values (?, ?, 0, 'EUR', 'A', 1, 10.85, 0)",
            values:={may.ToString("yyyy-MM-dd 00:00:00"), may.ToString("yyyy-MM-dd 08:00:00")})
        Menu().Button1.PerformClick()
        Pump(500)
        Dim f = Lornefen.My.MyProject.Forms.FConsV
        f.RB5.Checked = True
        f.Button3.PerformClick()
        Pump(500)
        ' Reactivating the form between prints must not reset the chosen month.
        f.Activate()
        Pump(500)
        f.Button3.PerformClick()
        Pump(500)
        ' Still one row, not none and not two.
        Assert.Equal(1L, Sql("select count(*) from tmpvente where ContreValDH is not null"))
    End Sub
End Class
