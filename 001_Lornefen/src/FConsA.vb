Imports System.Data
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.IO
Imports System.Text
Imports System.Drawing.Printing

Public Class FConsA
    Public NumB As Integer
    Public NumBT As String
    Private Sub AchatBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate commits the value still in the focused control, EndEdit pushes the current row
        ' into ChangeGDataSet, and only then can UpdateAll write the changed tables back to the
        ' database, since it only sees changes already held in the dataset.
        Me.Validate()
        Me.AchatBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)

    End Sub

    Private Sub FConsA_Activated(sender As System.Object, e As System.EventArgs) Handles Me.Activated
        ' Any failing statement is skipped and execution carries on with the next one, so the
        ' month default and the sorting below still run even if a fill or update fails.
        On Error Resume Next
        ' Achat is reloaded each time the form is activated, so the grid shows the database as it
        ' stands when the user returns to this form.
        Me.AchatTableAdapter.Fill(Me.ChangeGDataSet.Achat)
        Dim i As Integer
        FMenu.tmpA()
        ' Every row of tmpachat is read through the shared adapter and marked deleted; the
        ' OleDbCommandBuilder builds a DELETE from this SELECT, so dta.Update removes the rows
        ' from the database.
        sql = "select * from tmpachat order by Heure"
        dts.Clear()
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "tmpachat")
        dtt = dts.Tables("tmpachat")
        Dim nb2 = dtt.Rows.Count
        If (nb2 > 0) Then
            For i = 0 To nb2 - 1
                ' Filled rows are Unchanged, so Delete only marks them and they stay in the
                ' collection, which keeps index i valid for the whole loop.
                dts.Tables("tmpachat").Rows(i).Delete()
            Next
            cmdb = New OleDb.OleDbCommandBuilder(dta)
            dta.Update(dts, "tmpachat")
        End If
        ' The month is that of the checked month button, or 1 when none is checked.
        xmois1 = 1
        For Each rb In GroupBox1.Controls.OfType(Of RadioButton)()
            ' Mid from the third character turns a name like RB7 into 7; this relies on every
            ' radio button in GroupBox1 being named RB followed by a month number.
            If rb.Checked Then xmois1 = CInt(Mid(rb.Name, 3))
        Next
        AchatBindingSource.Sort = "Heure"
        ' Sorting on Heure and moving to the last row positions the navigator on the purchase with
        ' the latest Heure.
        AchatBindingSource.MoveLast()

    End Sub

    Private Sub FConsA_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Day and month are both 01, so the first of January of the current year is parsed the
        ' same whatever the date order of the culture.
        DateTimePicker1.Value = DateValue("01/01" & "/" & Year(Today))
        DateTimePicker2.Value = Today

    End Sub

    ''' <summary>
    ''' Empties tmpachat, refills it with the purchases of the chosen month within the picked date
    ''' range, and then opens FCAP.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Dim i As Integer
     
        sql = "select * from tmpachat order by Heure"
        cmd = New OleDb.OleDbCommand(sql)
        dta = New OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
      
        dts.Clear()
        dta.Fill(dts, "tmpachat")
        dtt = dts.Tables("tmpachat")
        nb2 = dtt.Rows.Count
        For i = 0 To nb2 - 1
            dtt.Rows(i).Delete()
        Next
        cmdb = New OleDb.OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpachat")
        rownum = 0

        ' OleDb binds the ? placeholders by position, not by name, so @d1 must be added before
        ' @d2. The upper bound is the day after DateTimePicker2 with a strict less-than, so a
        ' picker value of 15 March gives dateO < 16 March 00:00 and includes the whole of 15
        ' March. The month test narrows further: a range of 1 January to 15 March with month 2
        ' keeps only the February rows.
        sql = "select * from Achat Where Month(dateO)=" & xmois1 & " And dateO >= ? And dateO < ? ORDER BY Heure"
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        cmd1.Parameters.AddWithValue("@d1", DateTimePicker1.Value.Date)
        cmd1.Parameters.AddWithValue("@d2", DateTimePicker2.Value.Date.AddDays(1))
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        nb = dtt1.Rows.Count
        For i = 0 To nb - 1
            ' The table lookup ignores case when only one table matches, so "tmpAchat" reaches the
            ' same table that was filled as "tmpachat".
            dtr = dts.Tables("tmpAchat").NewRow
            dtr("NumBT") = dtt1.Rows(i).Item("NumBT")
            dtr("MontantAcheté") = dtt1.Rows(i).Item("MontantAcheté")
            dtr("CoursAppliqué") = dtt1.Rows(i).Item("CoursAppliqué")
            dtr("ContreValDH") = dtt1.Rows(i).Item("ContreValDH")
            dtr("CodeD") = dtt1.Rows(i).Item("CodeD")
            dtr("Heure") = dtt1.Rows(i).Item("Heure")
            ' Each copied purchase also carries the establishment's details, so every row of
            ' tmpachat holds the same header values.
            dtr("NomEtab") = xEtablis
            dtr("AdressEtab") = AdressEtab
            dtr("NumAutorise") = codEtablis
            dtr("VilleEtab") = xvilleE
            dtr("Tél") = xTel
            dtr("Fax") = xFax
            dtr("RC") = xRC
            dtr("IF") = xIF
            dtr("ICE") = xICE
            dtr("CNSS") = xCNSS
            dtr("patente") = xPatente
            dtr("Compte") = xCompte
            dtr("Capital") = XCapital
            dts.Tables("tmpAchat").Rows.Add(dtr)
        Next
        ' The builder derives an INSERT from the tmpachat SELECT held by dta, and Update writes
        ' the added rows.
        cmdb = New OleDb.OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpAchat")

        ' One more row with no values set is appended after the copied purchases and saved
        ' separately.
        dtr = dts.Tables("tmpAchat").NewRow
        dts.Tables("tmpAchat").Rows.Add(dtr)
        cmdb = New OleDb.OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpAchat")

        nb = dtt.Rows.Count
        ' FCAP is opened only after both Update calls have written tmpachat.
        FCAP.Show()
    End Sub

    Private Function LoadSalesData() As DataTable
        ' Usually would fill a DataTable from your database
        Dim salesTable As DataTable
        Dim salesSet As New DataSet()
        Return salesTable
    End Function 'LoadSalesData

    ' Routine to provide to the report renderer, in order to 
    ' save an image for each page of the report. 
    Private m_streams As IList(Of Stream)
    ''' <summary>
    ''' Print resets this index to 0, and PrintPage advances it by one page per call.
    ''' </summary>
    Private m_currentPageIndex As Integer

    ''' <summary>
    ''' The renderer calls this once for each page. Its arguments are ignored, and the stream is
    ''' appended so that list order matches page order.
    ''' </summary>
    Private Function CreateStream(name As String, fileNameExtension As String, textEncoding As Encoding, mimeType As String,
       willSeek As Boolean) As Stream
        Dim newStream As Stream = New MemoryStream()
        m_streams.Add(newStream)
        Return newStream
    End Function 'CreateStream

    ' Export the given report as an EMF (Enhanced Metafile) file.
    Private Sub Export(report As LocalReport)
        ' Export the report to EMF files.
        ' This examples uses a page size of 8.5" by 11".
        Dim deviceInfo As String =
           "<DeviceInfo>" +
           "<OutputFormat>EMF</OutputFormat>" +
           "<PageWidth>8.5in</PageWidth>" +
           "<PageHeight>11in</PageHeight>" +
           "<MarginTop>0.25in</MarginTop>" +
           "<MarginLeft>0.25in</MarginLeft>" +
           "<MarginRight>0.25in</MarginRight>" +
           "<MarginBottom>0.25in</MarginBottom>" +
           "</DeviceInfo>"

        Dim warnings() As Warning

        ' A fresh list on each export drops the pages of any earlier render.
        m_streams = New List(Of Stream)()

        ' The "Image" format with EMF output writes each page into a stream obtained from
        ' CreateStream. The warnings are collected but not examined.
        report.Render("Image", deviceInfo, AddressOf CreateStream, warnings)

        For Each pageStream As Stream In m_streams
            ' The renderer leaves each stream positioned at its end, so rewinding is needed before
            ' Metafile can read the page.
            pageStream.Position = 0
        Next
    End Sub

    ' Handler for PrintPageEvents
    Private Sub PrintPage(sender As Object, ev As PrintPageEventArgs)
        Dim pageImage As New Imaging.Metafile(m_streams(m_currentPageIndex))

        ' Adjust rectangular area with printer margins.
        Dim adjustedRect As New Rectangle(ev.PageBounds.Left - CInt(ev.PageSettings.HardMarginX),
           ev.PageBounds.Top - CInt(ev.PageSettings.HardMarginY),
           ev.PageBounds.Width,
           ev.PageBounds.Height)

        ' Draw a white background for the report
        ev.Graphics.FillRectangle(Brushes.White, adjustedRect)

        ' Draw the report content
        ev.Graphics.DrawImage(pageImage, adjustedRect)

        ' Prepare for the next page. Make sure we haven't hit the end.
        m_currentPageIndex += 1
        ' With three streams the index reaches 3 after the third page, and 3 < 3 is false, so
        ' printing stops.
        ev.HasMorePages = (m_currentPageIndex < m_streams.Count)
    End Sub

    Private Sub Print()
        If m_streams Is Nothing OrElse m_streams.Count = 0 Then
            Throw New Exception("Error: no stream to print.")
        End If
        Dim printDoc As New PrintDocument()
        If Not printDoc.PrinterSettings.IsValid Then
            Throw New Exception("Error: cannot find the default printer.")
        Else
            AddHandler printDoc.PrintPage, AddressOf PrintPage
            ' The index is reset before each print so output always starts at the first page.
            m_currentPageIndex = 0
            printDoc.Print()
        End If
    End Sub

    Private Sub Run()
        Dim report As New LocalReport()
        report.ReportPath = "C:\Lornefen\Lornefen\Lornefen\RCAP.RDLC"
        report.DataSources.Add(
           New ReportDataSource("Sales", LoadSalesData()))
        ' Export must run before Print, because Print throws when no page streams exist.
        Export(report)
        Print()
    End Sub 'Run

    Sub Main(args As String())
        Dim sample As New Demo()
        sample.Run()
    End Sub
    Sub imprim()

        ' The shell "Print" verb is applied to the report file. WaitForExit blocks this form until
        ' that process ends, and any failure is reported through the Err number and description.
        Dim p As New Process
        Try
            p.StartInfo.FileName = "C:\Lornefen\Lornefen\Lornefen\RCAP.RDLC"
            p.StartInfo.Verb = "Print"
            p.StartInfo.CreateNoWindow = True
            p.StartInfo.UseShellExecute = True
            p.Start()
            p.WaitForExit()
            p.Dispose()
            MsgBox("ok")
        Catch ex As Exception
            p.Dispose()
            MsgBox(Err.Number & "  " & Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Each RBn handler sets xmois1 to n only when its button becomes checked. The unchecked event
    ''' of the previously selected button changes nothing, so the latest selection wins.
    ''' </summary>
    Private Sub RB1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RB1.CheckedChanged
        If RB1.Checked = True Then 'effectuer un clique
            xmois1 = 1
        End If

    End Sub

    Private Sub RB2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RB2.CheckedChanged
        If RB2.Checked = True Then
            xmois1 = 2
        End If
    End Sub

    Private Sub RB3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RB3.CheckedChanged
        If RB3.Checked = True Then
            xmois1 = 3
        End If
    End Sub

    Private Sub RB4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RB4.CheckedChanged
        If RB4.Checked = True Then
            xmois1 = 4
        End If
    End Sub

    Private Sub RB5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RB5.CheckedChanged
        If RB5.Checked = True Then
            xmois1 = 5
        End If
    End Sub

    Private Sub RB6_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RB6.CheckedChanged
        If RB6.Checked = True Then
            xmois1 = 6
        End If
    End Sub

    Private Sub RB7_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RB7.CheckedChanged
        If RB7.Checked = True Then
            xmois1 = 7
        End If
    End Sub

    Private Sub RB8_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RB8.CheckedChanged
        If RB8.Checked = True Then
            xmois1 = 8
        End If
    End Sub

    Private Sub RB9_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RB9.CheckedChanged
        If RB9.Checked = True Then
            xmois1 = 9
        End If
    End Sub

    Private Sub RB10_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RB10.CheckedChanged
        If RB10.Checked = True Then
            xmois1 = 10
        End If
    End Sub

    Private Sub RB11_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RB11.CheckedChanged
        If RB11.Checked = True Then
            xmois1 = 11
        End If
    End Sub

    Private Sub RB12_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RB12.CheckedChanged
        If RB12.Checked = True Then
            xmois1 = 12
        End If
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' Closes this form and brings the menu form back.
        Me.Close()
        FMenu.Show()
    End Sub

    Private Sub AchatBindingNavigatorSaveItem_Click_1(sender As System.Object, e As System.EventArgs) Handles AchatBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.AchatBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)

    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        ' Same save sequence as the navigator's save button.
        Me.Validate()
        Me.AchatBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)

    End Sub

    Private Sub AutoriteLabel_Click(sender As System.Object, e As System.EventArgs)

    End Sub
End Class
