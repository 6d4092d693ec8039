Imports System.Diagnostics
Imports System.IO
Imports System.Threading

''' <summary>The jobs that rest on the Excel and ReportViewer stand-ins and on the printer.</summary>
Public Class StandInTests
    Private Shared ReadOnly Fm As Lornefen.My.MyProject.MyForms = Lornefen.My.MyProject.Forms

    ''' <summary>The text of the first PDF the printer writes after start that holds marker.</summary>
    Private Shared Function Printed(start As DateTime, marker As String) As String
        Dim folders = {Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF"), "/var/spool/cups-pdf/ANONYMOUS"}
        Dim sw = Stopwatch.StartNew()
        While sw.Elapsed.TotalSeconds < 30
            For Each pdf In folders.Where(AddressOf Directory.Exists).SelectMany(Function(d) Directory.GetFiles(d, "*.pdf"))
                If File.GetLastWriteTime(pdf) < start.AddSeconds(-1) Then Continue For
                Dim p = Process.Start(New ProcessStartInfo("pdftotext", $"""{pdf}"" -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                Dim text = p.StandardOutput.ReadToEnd()
                p.WaitForExit()
                If text.Contains(marker) Then Return text
            Next
            Thread.Sleep(500)
        End While
        Return "(no PDF holding " & marker & ")"
    End Function

    <Fact>
    Public Sub ThePurchaseSlipPrintsAPdfHoldingItsCells()
        FreshDatabases()
        Lornefen.Module1.connect17()
        Lornefen.Module1.Etab()
        Dim f = Fm.FAchat
        f.Controls.Find("TDate", True).First().Text = CStr(Now)
        f.ClientTextBox.Text = "CLIENT DU BORDEREAU"
        f.NatureDeviseTextBox.Text = "1 Dollar U.S.A"
        f.MontantAchetéTextBox.Text = "250"
        Dim start = DateTime.Now
        f.Impach()
        f.Dispose()
        Dim text = Printed(start, "CLIENT DU BORDEREAU")
        Assert.Contains("BUREAU DE CHANGE", text)
        Assert.Contains("1 Dollar U.S.A", text)
        Assert.Contains("250", text)
    End Sub

    <Fact>
    Public Sub RecupererBringsTheWorkbooksRowsIntoTmpachat()
        FreshDatabases()
        Lornefen.Module1.connect17()
        Sql("insert into Tmpachat (Client) values ('ANCIEN')")
        ' recuperer ends with MsgBox("C Bon !!") then End, which would stop the tests: it runs on its own
        ' thread, and that thread is stopped while the message is on screen.
        Dim failure As Exception = Nothing
        Dim job As New Thread(Sub()
                                  Try
                                      Lornefen.Module1.recuperer()
                                  Catch ex As ThreadAbortException
                                      Thread.ResetAbort()
                                  Catch ex As Exception
                                      failure = ex
                                  End Try
                              End Sub)
        job.Start()
        Dim sw = Stopwatch.StartNew()
        While sw.Elapsed.TotalSeconds < 30 AndAlso job.IsAlive AndAlso Not Application.OpenForms.Cast(Of Form)().Any(Function(m) m.GetType().Name.Contains("MessageBox"))
            Thread.Sleep(100)
        End While
        job.Abort()
        job.Join()
        ' The stopped message leaves its box open and the other windows disabled, as a modal box does while shown.
        For Each m In Application.OpenForms.Cast(Of Form)().ToList()
            If m.GetType().Name.Contains("MessageBox") Then m.Dispose() Else m.Enabled = True
        Next
        Lornefen.Module1.connect17()
        Assert.Null(failure)
        Assert.Equal("BENALI Karim 100 10.85 EUR,DUPONT Marie 50 9.9 USD",
                     Sql("select group_concat(Client || ' ' || cast(MontantAcheté as int) || ' ' || CoursAppliqué || ' ' || CodeD, ',') from (select * from Tmpachat order by Num)"))
    End Sub

    <Fact>
    Public Sub ThePurchaseSlipScreenShowsTheSlipsRows()
        FreshDatabases()
        Lornefen.Module1.connect17()
        Sql("insert into Tmpachat (NumBT, Client, NatureDevise, MontantAcheté) values ('A00001/26', 'ALAMI', '1 Euro', 200), ('A00001/26', 'ALAMI', '1 Dollar U.S.A', 100)")
        Dim f = Fm.FPA
        f.Show()
        Dim shown = StatementTests.Shown(f)
        f.Timer1.Stop()
        f.Close()
        Assert.Equal(2, shown)
    End Sub
End Class
