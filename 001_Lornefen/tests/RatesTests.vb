Imports System.IO

''' <summary>The rates and settings screens (FModDevise, FDefaut, FEtablis) seen through the next purchase,
''' and the rates of the day fetched through FMenu's "BKAM".</summary>
Public Class RatesTests
    Implements IDisposable

    Public Sub New()
        Screens.CloseAll()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Screens.CloseAll()
    End Sub

    <Fact>
    Public Sub RatesSavedInFModDeviseAreTheRatesFAchatProposes()
        Screens.Counter(euroRate:=11, dh:=50000)
        Dim d = Lornefen.My.MyProject.Forms.FModDevise
        Answering(Sub()
                      Menu().BDevise.PerformClick()
                      Pump(300)
                  End Sub)
        Dim grid = d.DeviseDataGridView
        Dim euro = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(Column(grid, "Devise")).Value) = "1 Euro")
        grid.CurrentCell = euro.Cells(Column(grid, "AchatClientèle"))
        grid.BeginEdit(True)
        grid.EditingControl.Text = CStr(10.85)
        grid.EndEdit()
        Answering(Sub() d.Button2.PerformClick())
        Assert.Contains("Mise à jour effectuée !", Said)
        Dim f = Screens.OpenPurchase()
        Screens.EnterPurchase(f, "1 Euro", "200", "AB123")
        Assert.Equal(CStr(10.85), f.CoursAppliquéTextBox.Text)
        f.Hide()
    End Sub

    <Fact>
    Public Sub TheSlipLayoutChosenInFDefautIsTheSlipScreenAPurchaseOpens()
        Screens.Counter(euroRate:=11, dh:=50000)
        Dim d = Lornefen.My.MyProject.Forms.FDefaut
        Answering(Sub()
                      Menu().DéfaultToolStripMenuItem.PerformClick()
                      Pump(300)
                  End Sub)
        d.BordA.Text = "3"
        d.PRCTextBox.Text = "3"
        Answering(Sub() d.Button1.PerformClick())
        BuyWithSlip()
        Assert.True(OpenSlip(Of Lornefen.FPA1B)() IsNot Nothing, "FPA1B (layout 3) not shown")
        Assert.Null(OpenSlip(Of Lornefen.FPA)())
        Assert.Equal(1L, Sql("select count(*) from Achat"))
    End Sub

    <Fact>
    Public Sub TheOfficeNameSavedInFEtablisIsOnTheNextSlip()
        Screens.Counter(euroRate:=11, dh:=50000)
        Sql("update Defaut set Bord = 3, PRC = 3")
        Dim e = Lornefen.My.MyProject.Forms.FEtablis
        Answering(Sub()
                      Menu().Bsociete.PerformClick()
                      Pump(300)
                  End Sub)
        e.Button2.PerformClick()
        e.NometabTextBox.Text = "CHANGE ATLAS"
        Answering(Sub() e.Button1.PerformClick())
        Assert.Contains("Données enregistrées!", Said)
        e.Hide()
        BuyWithSlip()
        Dim report As Object = Screens.C(OpenSlip(Of Lornefen.FPA1B)(), "ReportViewer1")
        Dim rows = ListBindingHelper.GetList(report.LocalReport.DataSources(0).Value)
        Assert.Contains("CHANGE ATLAS", CType(rows, IEnumerable).Cast(Of DataRowView).Select(Function(r) CStr(r("NomEtab") & "")))
    End Sub

    <Fact>
    Public Sub TheRatesOfAPageFetchedThroughBkamLandInCoursJAndShowInFPrt()
        Screens.Counter(euroRate:=11, dh:=50000)
        Sql("update CoursJ set DateO = '2000-01-01 00:00:00'")
        Dim dir = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "bkam-" & Guid.NewGuid().ToString("N")))
        File.WriteAllText(Path.Combine(dir.FullName, "cours.html"), RatePage())
        Dim port = Servers.FreePort()
        ' Serve waits until the rate page server answers on its port.
        Dim server = Servers.Serve(port, "-m http.server " & port & " --bind 127.0.0.1", dir.FullName)
        Dim settings = Lornefen.My.MySettings.Default
        Dim saved = {settings.UrlBcp, settings.UrlBkamBillets, settings.UrlBkamReference}
        Try
            Dim url = "http://127.0.0.1:" & port & "/cours.html"
            settings.UrlBcp = url : settings.UrlBkamBillets = url : settings.UrlBkamReference = url
            Answering(Sub()
                          Menu().BKAMToolStripMenuItem.PerformClick()
                          Pump(500)
                      End Sub)
            Assert.Equal(10.85, Sql("select C1 from CoursJ where Code = 'EUR'"))
            Assert.Equal(11.05, Sql("select VB from CoursJ where Code = 'EUR'"))
            Dim shown = CType(Screens.C(Lornefen.My.MyProject.Forms.FPrt, "DataGridView1"), DataGridView)
            Assert.Contains(shown.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells("Code").Value) = "EUR" AndAlso CDbl(r.Cells("C1").Value) = 10.85)
        Finally
            settings.UrlBcp = saved(0) : settings.UrlBkamBillets = saved(1) : settings.UrlBkamReference = saved(2)
            server.Kill()
            server.WaitForExit()
            dir.Delete(True)
        End Try
    End Sub

    ''' <summary>A purchase of 200 euros saved from FAchat, with the slip its settings call for.</summary>
    Private Shared Sub BuyWithSlip()
        Dim f = Screens.OpenPurchase()
        Screens.EnterPurchase(f, "1 Euro", "200", "AB123")
        Answering(Sub()
                      f.Button1.PerformClick()
                      Pump(500)
                  End Sub)
    End Sub

    Private Shared Function OpenSlip(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
    End Function

    Private Shared Function Column(grid As DataGridView, field As String) As Integer
        Return grid.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.DataPropertyName = field).Index
    End Function

    ''' <summary>A rate page as the banks publish it: one table, a currency a row, rates with a decimal comma
    ''' from column B on (the euro first: buying 10,8500, selling 11,0500).</summary>
    Private Shared Function RatePage() As String
        Dim html As New Text.StringBuilder("<html><body><table><tr><th>Devise</th><th>Achat</th><th>Vente</th><th>D</th><th>E</th><th>F</th><th>G</th><th>H</th><th>I</th></tr>")
        For j = 0 To 32
            html.Append("<tr><td>Devise " & j & "</td>")
            For k = 0 To 7
                html.Append("<td>" & Format(10.85 + j * 0.5 + k * 0.2, "0.0000").Replace(".", ",") & "</td>")
            Next
            html.Append("</tr>")
        Next
        Return html.Append("</table></body></html>").ToString()
    End Function
End Class
