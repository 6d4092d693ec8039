' The FAchat form loads currency rates into its rate boxes each time it is activated, and offers
' several output paths: printing a capture of its client area, saving a screen copy as PNG,
' exporting an Excel sheet to PDF, opening that PDF, and shell-printing a file. EnvoiPrint stores
' the capture in img before calling Print, and pd_PrintPage draws img, so the capture must come
' first. Because pd is bound with Handles, assigning a new PrintDocument to it keeps pd_PrintPage
' attached. SaveWorksheetAsPDF writes the BPAE.pdf file that Aprc opens.
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.ControlChars
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports excel = Microsoft.Office.Interop.Excel
Imports xcel = Microsoft.Office.Interop.Excel
Partial Public Class FAchat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the devise rows sorted by ordre and takes Caisse3 from the rows whose Ordre is 0, 1, 3
    ''' and 5 as the EUR, USD, GBP and CHF rates. If no row matches an order, that rate keeps its
    ''' value from the previous activation.
    ''' </summary>
    Private Sub FAchat_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Dim i, j, k, l As Object
        initAch()
        sql = "select * from devise order by ordre"
        ' Fill appends to an existing table, so clearing first stops rows from piling up across
        ' activations.
        dts1.Clear()
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "devise")
        dtt1 = dts1.Tables("devise")
        nb1 = dtt1.Rows.Count

        ' The GoTo leaves at the first match, so if two rows share an Ordre, the one sorted first
        ' wins.
        For i = 0 To nb1 - 1
            If dtt1.Rows(i)("Ordre") = 0 Then
                COUREUR = dtt1.Rows(i)("Caisse3")
                GoTo k1
            End If
        Next
k1:
        For j = 0 To nb1 - 1
            If dtt1.Rows(j)("Ordre") = 1 Then
                COURUSD = dtt1.Rows(j)("Caisse3")
                GoTo k2
            End If
        Next
k2:
        For k = 0 To nb1 - 1
            If dtt1.Rows(k)("Ordre") = 3 Then
                COURGBP = dtt1.Rows(k)("Caisse3")
                GoTo k3
            End If
        Next
k3:
        For l = 0 To nb1 - 1
            If dtt1.Rows(l)("Ordre") = 5 Then
                COURCHF = dtt1.Rows(l)("Caisse3")
                GoTo k4
            End If
        Next
k4:
        TextEUR.Text = COUREUR
        TextUSD.Text = COURUSD
        TextGBP.Text = COURGBP
        TextCHF.Text = COURCHF

        dts1.Clear()
        CIdentifiant.Text = "CNI"
    End Sub

    ''' <summary>
    ''' Opens BPAE.pdf through the shell with the runas verb and blocks until that process exits.
    ''' Process.Start can return Nothing when no new process is started, hence the check. Any error
    ''' is shown as a message.
    ''' </summary>
    Public Sub Aprc()
        Try
        Dim startInfo As New System.Diagnostics.ProcessStartInfo()
        Dim process0 As New System.Diagnostics.Process()
        Dim output As String = process0.StartInfo.FileName
        With startInfo
            .UseShellExecute = True
            .FileName = Application.StartupPath & "\BPAE.pdf"
            .Arguments = Application.StartupPath & "\BPAE.pdf"
            .WindowStyle = ProcessWindowStyle.Normal
            .Verb = "runas"
        End With
        process0 = System.Diagnostics.Process.Start(startInfo)
        If process0 IsNot Nothing Then process0.WaitForExit()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the form's client area from the window's device context into a bitmap of the same
    ''' size. Both HDCs are released before their Graphics objects are disposed.
    ''' </summary>
    Public Function CaptureForm1() As Bitmap
        Dim pt0, pt1 As IntPtr
        Dim gr0, gr1 As Graphics
        Dim bm As Bitmap
        gr0 = Me.CreateGraphics()
        bm = New Bitmap(CInt(Me.ClientRectangle.Width), CInt(Me.ClientRectangle.Height), gr0)
        gr1 = Graphics.FromImage(bm)
        pt0 = gr0.GetHdc
        pt1 = gr1.GetHdc
        BitBlt(pt1, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, pt0, 0, 0, 13369376)
        gr0.ReleaseHdc(pt0)
        gr1.ReleaseHdc(pt1)
        gr1.Dispose()
        gr0.Dispose()
        Return bm
    End Function

    ''' <summary>
    ''' Draws img 80 units left of and 120 above the margin origin: with 100-unit margins it lands
    ''' at (20, -20). The job is always a single page.
    ''' </summary>
    Public Sub pd_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pd.PrintPage
        Dim x, y As Integer
        x = e.MarginBounds.X - 80
        y = e.MarginBounds.Y - 120
        e.Graphics.DrawImage(img, x, y)
        e.HasMorePages = False
    End Sub

    ''' <summary>
    ''' Copies the screen region under the whole form, borders included, starting at its screen
    ''' Location, and saves it as a PNG in the startup folder.
    ''' </summary>
    Private Sub SaveForm_shift1()
        Dim picture1 As String
        Dim bm1, pbm As Bitmap
        Dim gr1, pgr As Graphics
        picture1 = (Application.StartupPath & "\BPAE" & ".png")
        bm1 = New Bitmap(Me.Width, Me.Height, Imaging.PixelFormat.Format32bppArgb)
        gr1 = Graphics.FromImage(bm1)
        gr1.CopyFromScreen(Me.Location.X, Me.Location.Y, 0, 0, Me.Size, CopyPixelOperation.SourceCopy)
        Try
            gr1.Dispose()
            bm1.Save(picture1, Imaging.ImageFormat.Png)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' defNbre = 1 switches the page to landscape, and NbreB = 2 prints a second copy.
    ''' </summary>
    Public Sub EnvoiPrint()
        img = CaptureForm1()
        pd = New PrintDocument
        pd1 = New PrintDocument
        pd.DefaultPageSettings.Landscape = False
        If defNbre = 1 Then pd.DefaultPageSettings.Landscape = True
        pd.Print()
        If NbreB = 2 Then pd.Print()
    End Sub


    ''' <summary>
    ''' Prints the file with the shell Print verb and waits. On success it closes this form and
    ''' shows FMenu; on an error it only disposes the process and stays open.
    ''' </summary>
    Public Sub impression(ByVal pathFile As String)
        Dim p As Process
        p = New Process

        Try
            p.StartInfo.FileName = pathFile
            p.StartInfo.Verb = "Print"
            p.StartInfo.CreateNoWindow = True
            p.StartInfo.UseShellExecute = True
            p.Start()
            p.WaitForExit()
            p.Dispose()
            Me.Close()
            My.Forms.FMenu.Show()
        Catch ex As Exception
            p.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Starts Excel through its COM class id and opens the workbook visibly. It then exports pages
    ''' 1 to 10 of the Achat sheet to BPAE.pdf with document properties included, print areas
    ''' ignored and no opening after publish.
    ''' </summary>
    Private Sub SaveWorksheetAsPDF()
        Dim xlApp As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim xlWT, xlWS As Microsoft.Office.Interop.Excel.Worksheet
        Dim tid = Type.GetTypeFromCLSID(New Guid("00024500-0000-0000-C000-000000000046"))
        xlApp = Activator.CreateInstance(tid)

        xlApp.Visible = True
        xlApp.Workbooks.Open(Application.StartupPath & "\Achatvente.xlsx")
        xlWS = xlApp.ActiveWorkbook.Worksheets("Achat")

        ' Aprc opens this same path.
        fich11 = Application.StartupPath & "\BPAE.pdf"
        xlWT = xlWS
        xlWT.ExportAsFixedFormat(Microsoft.Office.Interop.Excel.XlFixedFormatType.xlTypePDF, fich11, Microsoft.Office.Interop.Excel.XlFixedFormatQuality.xlQualityStandard, True, True, 1, 10, False)

    End Sub

End Class
