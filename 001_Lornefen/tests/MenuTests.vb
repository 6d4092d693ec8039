Imports System.IO

''' <summary>FMenu and the jobs it runs itself: "Vérif Caisse" (day and year), "Ordre", the day's journal, the
''' commissions (FCommis23, FCommisP's mail), the till screens FCaisseJ and FSuivCais, and FGRT.</summary>
Public Class MenuTests
    ''' <summary>
    ''' The default form instances that the program itself uses.
    ''' </summary>
    Private ReadOnly Forms As Lornefen.My.MyProject.MyForms = Lornefen.My.MyProject.Forms

    ''' <summary>A slip of day d: a purchase (Achat) or a sale (Vente) of amount units at rate.</summary>
    Private Shared Sub Slip(table As String, num As Integer, d As Date, code As String, ordre As Integer, amount As Double, rate As Double)
        ' The slip code is the table's initial and five digits, so Achat 1 gives "A00001". The
        ' time is the hour "1" & num, so slip 5 is at 15:00, which sets the order of slips within
        ' one day.
        Dim day = d.ToString("yyyy-MM-dd")
        ' NatureDevise is read from Devise by code, and ContreValDH is amount × rate, for example
        ' 300 × 10.5 = 3150.
        Sql("insert into " & table & " (NumBorderau, NumBT, DateO, Heure, CodeD, Ordre, NatureDevise, " &
            If(table = "Achat", "MontantAcheté", "MontantVendu") & ", CoursAppliqué, ContreValDH, Client, Cédants) " &
            "values (?, ?, ?, ?, ?, ?, (select Devise from Devise where Code = ?), ?, ?, ?, ?, 'MR')",
            values:={num, table.Substring(0, 1) & num.ToString("00000"), day & " 00:00:00", day & " 1" & num & ":00:00", code, ordre, code, amount, rate, amount * rate, "CLIENT" & num})
    End Sub

    <Fact>
    Public Sub VerifCaisseGivesTheDaysTillInDevise()
        FreshDatabases()
        ' The till starts at 1000 EUR.
        Sql("update Devise set CaisseIni = 1000 where Code = 'EUR'")
        Slip("Achat", 1, Today, "EUR", 0, 300, 10.5)
        ' Yesterday's purchase must not count in today's check.
        Slip("Achat", 2, Today.AddDays(-1), "EUR", 0, 999, 10.5)
        Slip("Vente", 1, Today, "EUR", 0, 100, 10.9)
        ' A bank sale of 50 EUR today, taken out of the till but not counted in VenteJ.
        Sql("insert into Banque (DateO, CodeD, Ordre, MontantVendu, ContreValDH) values (date('now', 'localtime') || ' 00:00:00', 'EUR', 0, 50, 540)")
        Dim m = Menu()
        Answering(Sub() m.CaisseduJourToolStripMenuItem.PerformClick())
        Assert.Equal({"Caisse vérifié !"}, Said)
        ' 1000 + 300 − 100 − 50 = 1150, with AchatJ 300 and VenteJ 100.
        Assert.Equal("300|100|1150", Sql("select printf('%g|%g|%g', AchatJ, VenteJ, Caisse) from Devise where Code = 'EUR'"))
        m.Hide()
    End Sub

    <Fact>
    Public Sub TheJournalOfADayListsItsSlipsAndTotalsPerCurrency()
        FreshDatabases()
        ' Customer rates, against which the day's commission is counted.
        Sql("update Devise set AchatClientèle = 10.5, VenteClientèle = 10.9 where Code = 'EUR'")
        Slip("Achat", 1, Today, "EUR", 0, 100, 10.5)
        Slip("Achat", 2, Today, "USD", 1, 200, 9.8)
        Slip("Vente", 1, Today, "EUR", 0, 40, 10.9)
        Slip("Achat", 3, Today.AddDays(-1), "EUR", 0, 500, 10.4)
        Dim m = Menu()
        ' The prompt for the journal's day is answered with today's date as dd/MM/yyyy.
        Answering(Sub()
                      m.BJournal.PerformClick()
                      Pump(300)
                  End Sub, Today.ToString("dd/MM/yyyy"))

        Assert.Equal("A00001 A00002 V00001", Sql("select group_concat(NumBT, ' ') from (select NumBT from tmpachat order by NumBT)"))
        Assert.Equal(3, CType(Forms.FJournal.ChangeGDataSet, DataSet).Tables("Tmpachat").Rows.Count)
        Assert.True(Forms.FJournal.Visible AndAlso Forms.FtotJ.Visible)
        ' Euros: 100 bought and 40 sold; yesterday's 500 is left out.
        Assert.Equal("100|40", Sql("select printf('%g|%g', AchatJ, VenteJ) from TOTDVJ where Ordre = 0"))
        Assert.Equal("200|0", Sql("select printf('%g|%g', AchatJ, VenteJ) from TOTDVJ where Ordre = 1"))
        ' 100 × 10.5 = 1050 DH bought, 40 × 10.9 = 436 DH sold, and a commission of 40 × (10.9 −
        ' 10.5) = 16.
        Assert.Equal("100|1050|40|436|16", Sql("select printf('%g|%g|%g|%g|%g', achat, TotAch, vente, TotVent, Commis) from tmpD where ordre = 0"))
        ' Dollars: 200 × 9.8 = 1960 DH.
        Assert.Equal("200|1960", Sql("select printf('%g|%g', achat, TotAch) from tmpD where ordre = 1"))
        Forms.FJournal.Hide() : Forms.FtotJ.Hide() : m.Hide()
    End Sub

    <Fact>
    Public Sub CommissionsOfAMonthFillTmpDAndMailThePdf()
        FreshDatabases()
        Dim first = New Date(Today.Year, Today.Month, 1)
        Slip("Achat", 1, first, "EUR", 0, 100, 10.5)
        Slip("Vente", 1, first, "EUR", 0, 40, 10.9)
        ' A sale of the previous month, outside the period.
        Slip("Vente", 2, first.AddMonths(-1), "EUR", 0, 60, 11)
        ' A new mail folder for each run; delivered mails land in its "new" subfolder.
        Dim mailDir = Path.Combine(Path.GetTempPath(), "mail-" & Guid.NewGuid().ToString("N"))
        Dim smtp = Servers.Mailbox(mailDir)
        Try
            Dim m = Menu()
            m.Bcommis.PerformClick()
            Dim c = Forms.FCommis23
            ' The whole current month, from the 1st to the day before the next month's 1st.
            c.DT1.Value = first : c.DT2.Value = first.AddMonths(1).AddDays(-1)
            Answering(Sub()
                          c.BCommis.PerformClick()
                          ' Waits for the first mail, for up to 100 rounds.
                          For i = 1 To 100
                              Pump(100)
                              If Directory.Exists(Path.Combine(mailDir, "new")) AndAlso Directory.GetFiles(Path.Combine(mailDir, "new")).Any() Then Exit For
                          Next
                      End Sub)

            ' Only this month's slips count: 100 bought, 40 sold, and a commission of 40 × (10.9 −
            ' 10.5) = 16.
            Assert.Equal("100|40|16", Sql("select printf('%g|%g|%g', achat, vente, Commis) from tmpD where ordre = 0"))
            Dim mail = File.ReadAllText(Directory.GetFiles(Path.Combine(mailDir, "new")).First())
            Assert.Contains("siege@example.com", mail)
            Assert.Contains("Trimestre", mail)
            Assert.Contains("JVBERi0", mail) ' the attached PDF, in base64

            ' Back from the menu to the report's window: a second cycle, whose mail and file still hold the figures.
            m.Show() : m.Activate() : Pump(300)
            ' Activating the report again runs a second cycle, and the wait ends once there are
            ' exactly two mails.
            Answering(Sub()
                          Forms.FCommisP.Activate()
                          WaitFor(Function() Directory.GetFiles(Path.Combine(mailDir, "new")).Length = 2)
                      End Sub)
            For Each f In Directory.GetFiles(Path.Combine(mailDir, "new"))
                ' The base64 body runs from its first line up to a blank line or a MIME boundary
                ' line starting with "--". Once joined and decoded, it must read the commission.
                Dim pdf = String.Concat(File.ReadAllLines(f).SkipWhile(Function(l) Not l.StartsWith("JVBERi0")).TakeWhile(Function(l) l.Trim() <> "" AndAlso Not l.StartsWith("--")))
                Assert.Contains("Commis = 16 ;", Text.Encoding.ASCII.GetString(Convert.FromBase64String(pdf)))
            Next
            Assert.Equal(2, Directory.GetFiles(Path.Combine(mailDir, "new")).Length)
            ' fich1 holds the path of the PDF that was written.
            Assert.Contains("Commis = 16 ;", File.ReadAllText(CStr(Lornefen.fich1)))
            Forms.FCommisP.Hide() : m.Hide()
        Finally
            smtp.Kill()
            If Directory.Exists(mailDir) Then Directory.Delete(mailDir, True)
        End Try
    End Sub

    <Fact>
    Public Sub CaisseShowsTheDaysTillPerCurrency()
        FreshDatabases()
        ' The tills are set directly, so the screen must show them as stored.
        Sql("update Devise set Caisse = 1150 where Code = 'EUR'")
        Sql("update Devise set Caisse = 320 where Code = 'USD'")
        Dim m = Menu()
        Answering(Sub()
                      m.Bcaisse.PerformClick()
                      Pump(300)
                  End Sub)
        Dim grid = Forms.FCaisseJ.DataGridView1
        Assert.True(Forms.FCaisseJ.Visible)
        ' One row for each currency of the fresh database.
        Assert.Equal(18, grid.Rows.Count)
        ' ToDictionary throws on a repeated code, so this also checks that each code appears once.
        Dim till = grid.Rows.Cast(Of DataGridViewRow)().ToDictionary(Function(r) CStr(r.Cells("Code").Value), Function(r) CDbl(r.Cells("Caisse").Value))
        Assert.Equal(1150.0, till("EUR"))
        Assert.Equal(320.0, till("USD"))
        Forms.FCaisseJ.Hide() : m.Hide()
    End Sub

    <Fact>
    Public Sub VerifCaisseOfTheYearCountsTheYearsSlipsFromCaisseFin()
        FreshDatabases()
        ' The year starts from CaisseFin 1000, and CaisseIni 5 must play no part.
        Sql("update Devise set CaisseFin = 1000, CaisseIni = 5 where Code = 'EUR'")
        Slip("Achat", 1, New Date(Today.Year, 1, 2), "EUR", 0, 300, 10.95)
        Slip("Achat", 2, Today.AddYears(-1), "EUR", 0, 999, 10.85)
        Slip("Vente", 1, Today, "EUR", 0, 100, 11.05)
        ' A bank sale of 50 EUR on January 3 of this year.
        Sql("insert into Banque (DateO, CodeD, Ordre, MontantVendu, ContreValDH) values (?, 'EUR', 0, 50, 547.5)", values:={Today.Year & "-01-03 00:00:00"})
        Dim m = Menu()
        Answering(Sub() m.CaisseAnnuelleToolStripMenuItem.PerformClick())
        Assert.Equal({"Caisse Annuelle vérifiée !"}, Said)
        ' 1000 + 300 − 100 − 50 = 1150, with last year's 999 left out.
        Assert.Equal(1150.0, Sql("select Caisse from Devise where Code = 'EUR'"))
        m.Hide()
    End Sub

    <Fact>
    Public Sub OrdreRenumbersEverySlipInTheOrderOfItsTime()
        FreshDatabases()
        ' Purchases are slip 5 today at 15:00, slip 2 yesterday at 12:00 and slip 3 today at
        ' 13:00. Sales are slip 7 at 17:00 and slip 4 at 14:00.
        Slip("Achat", 5, Today, "EUR", 0, 100, 10.95)
        Slip("Achat", 2, Today.AddDays(-1), "USD", 1, 200, 9.9)
        Slip("Achat", 3, Today, "EUR", 0, 50, 10.85)
        Slip("Vente", 7, Today, "EUR", 0, 40, 11.05)
        Slip("Vente", 4, Today, "USD", 1, 30, 10.1)
        Dim m = Menu()
        Answering(Sub() m.OrdreToolStripMenuItem.PerformClick())
        m.Hide()
        Assert.Equal({"C'est Vérifié !!"}, Said)
        Dim yy = "/" & Today.AddDays(-1).ToString("yy")
        ' By time, the purchases go yesterday's slip 2 → 1, slip 3 → 2 and slip 5 → 3. Read in
        ' insertion order, that gives 3, 1, 2, each code rebuilt with its new number and the year
        ' suffix.
        Assert.Equal("3 A00003" & yy & ",1 A00001" & yy & ",2 A00002" & yy, Sql("select group_concat(cast(NumBorderau as int) || ' ' || NumBT, ',') from (select * from Achat order by Num)"))
        ' Sales: slip 4 at 14:00 → 1 and slip 7 at 17:00 → 2.
        Assert.Equal("2 V00002" & yy & ",1 V00001" & yy, Sql("select group_concat(cast(NumBorderau as int) || ' ' || NumBT, ',') from (select * from Vente order by Num)"))
        ' The counters end at the highest numbers, 3 and 2.
        Assert.Equal("3 2", Sql("select cast(nachat as int) || ' ' || cast(nvente as int) from Nbre"))
    End Sub

    ''' <summary>Types text into a box of the active screen and presses Enter, as a user does.</summary>
    Private Shared Sub Typed(box As TextBox, text As String)
        ' SendKeys goes to the active window, so the box is focused first, and the pump lets the
        ' Enter handler run.
        box.Focus()
        box.Text = text
        SendKeys.SendWait("{ENTER}")
        Pump(200)
    End Sub

    <Fact>
    Public Sub GrtBehindThePasswordEditsThenDeletesASlip()
        FreshDatabases()
        Sql("update Devise set Caisse = 1000 where Code = 'EUR'")
        Slip("Achat", 1, Today, "EUR", 0, 100, 10.95)
        Dim m = Menu()
        Dim g = Forms.FGRT
        m.GRTToolStripMenuItem1.PerformClick() : Pump(300)
        ' The password opens the screen, and the slip number then loads slip 1.
        Typed(g.TextBox1, "ADMIN_PASSWORD")
        Typed(g.TextBox2, "1")
        g.Tmontant.Text = "150" : g.tcours.Text = "10.85" : g.tcvdh.Text = "1627.5"
        Answering(Sub() g.Button1.PerformClick())
        Assert.Equal({" C'est Modifié !"}, Said)
        Assert.Equal("150|10.85|1627.5", Sql("select printf('%g|%g|%g', MontantAcheté, CoursAppliqué, ContreValDH) from Achat"))
        ' The edit raises the purchase from 100 to 150, so the till gains the difference: 1000 +
        ' 50 = 1050.
        Assert.Equal(1050.0, Sql("select Caisse from Devise where Code = 'EUR'"))

        m.GRTToolStripMenuItem1.PerformClick() : Pump(300)
        Typed(g.TextBox1, "ADMIN_PASSWORD")
        Typed(g.TextBox2, "1")
        Answering(Sub() g.Button2.PerformClick(), "Oui")
        Assert.Contains("Bon Supprimé! Click sur defaut puis ord bord", Said)
        Assert.Equal(0L, Sql("select count(*) from Achat"))
        ' Deleting takes the stored 150 back out: 1050 − 150 = 900.
        Assert.Equal(900.0, Sql("select Caisse from Devise where Code = 'EUR'"))
        m.Hide()
    End Sub

    <Fact>
    Public Sub GrtDeletingASlipAfterEditingItsAmountGivesBackTheStoredAmount()
        FreshDatabases()
        Sql("update Devise set Caisse = 1000 where Code = 'EUR'")
        Slip("Achat", 1, Today, "EUR", 0, 100, 10.95)
        Dim m = Menu()
        Dim g = Forms.FGRT
        m.GRTToolStripMenuItem1.PerformClick() : Pump(300)
        Typed(g.TextBox1, "ADMIN_PASSWORD")
        Typed(g.TextBox2, "1")
        ' The amount is changed on the screen only and is never saved.
        g.Tmontant.Text = "150"
        Answering(Sub() g.Button2.PerformClick(), "Oui")
        Assert.Equal(0L, Sql("select count(*) from Achat"))
        ' The stored 100 is taken out, not the 150 typed: 1000 − 100 = 900.
        Assert.Equal(900.0, Sql("select Caisse from Devise where Code = 'EUR'"))
        m.Hide()
    End Sub

    <Fact>
    Public Sub ClientsTakesTheBuyersOfSalesWithoutAPassport()
        FreshDatabases()
        ' A client already on file, with a card number.
        Sql("insert into Client (Nom, CNI) values ('ALAMI', 'AB123')")
        Slip("Vente", 1, Today, "EUR", 0, 40, 10.9)
        Slip("Vente", 2, Today, "EUR", 0, 60, 10.9)
        ' Sale 1 is set to that client, while sale 2 keeps CLIENT2 and has no card number.
        Sql("update Vente set Client = 'ALAMI', CNI = 'AB123' where NumBorderau = 1")
        Dim m = Menu()
        Answering(Sub() m.ClientToolStripMenuItem.PerformClick())
        Assert.Equal({"Clients Enregistrés !"}, Said)
        ' The known client is not added twice, and CLIENT2 is appended after it.
        Assert.Equal("ALAMI,CLIENT2", Sql("select group_concat(Nom, ',') from (select Nom from Client order by Num)"))
        m.Hide()
    End Sub

    <Fact>
    Public Sub SuiviCaisseListsTheTillSnapshots()
        FreshDatabases()
        ' Snapshots for today (1150.5) and yesterday (900).
        Sql("insert into C30j (DateO, Heure, EUR) values (?, ?, 1150.5), (?, ?, 900)",
            values:={Today.ToString("yyyy-MM-dd") & " 00:00:00", Today.ToString("yyyy-MM-dd") & " 08:00:00", Today.AddDays(-1).ToString("yyyy-MM-dd") & " 00:00:00", Today.AddDays(-1).ToString("yyyy-MM-dd") & " 08:00:00"})
        Dim m = Menu()
        m.BSCuisse.PerformClick() : Pump(300)
        Dim grid = Forms.FSuivCais.DataGridView1
        ' Listed oldest first, with the blank row left out.
        Assert.Equal("900 1150.5", String.Join(" ", grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("EUR").Value))))
        Forms.FSuivCais.Hide() : m.Hide()
    End Sub

    <Fact>
    Public Sub TheJournalsCommissionKeepsTheFractionOfTheSalesMargin()
        FreshDatabases()
        Slip("Achat", 1, Today, "EUR", 0, 100, 10.95)
        ' 25 sold at 11.05 against 10.95 bought: 25 × 0.10 = 2.50.
        Slip("Vente", 1, Today, "EUR", 0, 25, 11.05)
        Dim m = Menu()
        Answering(Sub()
                      m.BJournal.PerformClick()
                      Pump(300)
                  End Sub, Today.ToString("dd/MM/yyyy"))
        Assert.Equal("2.50", Sql("select printf('%.2f', Commis) from tmpD where ordre = 0"))
        Forms.FJournal.Close() : Forms.FtotJ.Close() : m.Hide()
    End Sub

    ''' <summary>The commissions of a period with no head office's address in Defaut: the report's PDF is written, and no mail is tried.</summary>
    <Fact>
    Public Sub CommissionsWithoutAHeadOfficeAddressWriteThePdfWithoutMailing()
        FreshDatabases()
        ' A blank head-office address, after which Defaut reloads the settings so the program
        ' reads it.
        Sql("update Defaut set EmailS = ''")
        Lornefen.Module1.Defaut()
        Dim first = New Date(Today.Year, Today.Month, 1)
        Slip("Achat", 1, first, "EUR", 0, 100, 10.5)
        Slip("Vente", 1, first, "EUR", 0, 40, 10.9)
        ' Cleared, so the wait below ends only when this run sets it.
        Lornefen.fich1 = Nothing
        Dim m = Menu()
        m.Bcommis.PerformClick()
        Dim c = Forms.FCommis23
        c.DT1.Value = first : c.DT2.Value = first.AddMonths(1).AddDays(-1)
        Answering(Sub()
                      c.BCommis.PerformClick()
                      WaitFor(Function() Lornefen.fich1 IsNot Nothing)
                  End Sub)

        Assert.Contains("Commis = 16 ;", File.ReadAllText(CStr(Lornefen.fich1)))
        Forms.FCommisP.Hide() : m.Hide()
    End Sub

    ''' <summary>FComp1, the commission report kept for the archives, when it mails (EnvCompt): the PDF it has just
    ''' written under the quarter's name goes to the head office (Defaut has no accountant's address) and is let go once sent.</summary>
    <Fact>
    Public Sub TheArchivesCommissionReportMailsItsNewPdfAndLetsItGo()
        FreshDatabases()
        ' tmpD holds a commission of 16 for euros as the report's data.
        Sql("update tmpD set Commis = 16 where ordre = 0")
        ' No accountant's address, so the head office is the only recipient.
        Sql("update Defaut set EmailC = ''")
        Dim quarter = "Trimestre3-" & (Year(Today) - 1), pdf = Path.Combine(Application.StartupPath, quarter & ".pdf")
        Dim mailDir = Path.Combine(Path.GetTempPath(), "mail-" & Guid.NewGuid().ToString("N")), got = Path.Combine(mailDir, "new")
        Dim smtp = Servers.Mailbox(mailDir)
        Try
            Lornefen.Module1.Defaut()
            ' The flag and the quarter's name are set before the form is shown.
            Lornefen.Module1.EnvCompt = True : Lornefen.Module1.trimestre = quarter
            Dim f = Forms.FComp1
            Answering(Sub()
                          f.Show()
                          ' The report closes itself once done.
                          WaitFor(Function() f.IsDisposed)
                      End Sub)

            ' Single requires exactly one mail.
            Dim mail = File.ReadAllText(Directory.GetFiles(got).Single())
            Assert.Contains("To: siege@example.com", mail)
            Assert.Contains("filename=" & quarter & ".pdf", mail)
            ' Opening the file for writing throws if the program still holds it.
            Using New FileStream(pdf, FileMode.Open, FileAccess.Write) ' the next Save can write it again
            End Using
        Finally
            smtp.Kill()
            If Directory.Exists(mailDir) Then Directory.Delete(mailDir, True)
        End Try
    End Sub

    ''' <summary>The commissions of a period whose PDF can't be written (the earlier one held open, as a viewer holds
    ''' it): no empty or earlier PDF is mailed as the report.</summary>
    <Fact>
    Public Sub CommissionsWhosePdfCannotBeWrittenMailNoPdfInItsPlace()
        FreshDatabases()
        ' The quarter comes from the month as (month − 1) \ 3 + 1; for example, August gives 7 \ 3
        ' + 1 = 3.
        Dim first = New Date(Today.Year, Today.Month, 1), q = (Today.Month - 1) \ 3 + 1
        Slip("Achat", 1, first, "EUR", 0, 100, 10.5)
        Lornefen.Module1.Defaut()
        ' The file name carries the quarter twice, as built here.
        Dim pdf = Path.Combine(Application.StartupPath, "Trimestre" & q & "-" & q & "-" & Today.Year & ".pdf")
        ' An earlier report already on disk, so an old file is there that could be mailed in place
        ' of the new one.
        File.WriteAllText(pdf, "%PDF earlier report")
        Dim mailDir = Path.Combine(Path.GetTempPath(), "mail-" & Guid.NewGuid().ToString("N"))
        Dim smtp = Servers.Mailbox(mailDir)
        Try
            Dim m = Menu()
            m.Bcommis.PerformClick()
            Dim c = Forms.FCommis23
            c.DT1.Value = first : c.DT2.Value = first.AddMonths(1).AddDays(-1)
            Lornefen.fich1 = Nothing
            ' The file is held open with read sharing only, so the program cannot write it during
            ' the click.
            Using New FileStream(pdf, FileMode.Open, FileAccess.Read, FileShare.Read)
                Answering(Sub()
                              c.BCommis.PerformClick()
                              WaitFor(Function() Lornefen.fich1 IsNot Nothing)
                          End Sub)
            End Using

            ' No mail at all reached the mailbox.
            Assert.False(Directory.Exists(Path.Combine(mailDir, "new")) AndAlso Directory.GetFiles(Path.Combine(mailDir, "new")).Any())
            Forms.FCommisP.Hide() : m.Hide()
        Finally
            smtp.Kill()
            If Directory.Exists(mailDir) Then Directory.Delete(mailDir, True)
        End Try
    End Sub
End Class
