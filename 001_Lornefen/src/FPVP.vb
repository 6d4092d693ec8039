' Shows a sales report in a form and, when ImpDrct is set, prints it without user action. On load
' the Tmpvente table is filled and the report refreshed; a timer then counts ticks. On the ninth
' tick the report is saved as BPV.pdf, the form's client area is captured as a bitmap and printed
' in landscape, and the form is closed. The captured bitmap in img is what the PrintPage handler
' draws, so capture must precede Print.
Imports System
Imports System.IO
Imports System.Text
Imports System.IO.Compression
Imports ICSharpCode.SharpZipLib.Core
Imports ICSharpCode.SharpZipLib.Zip
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports Microsoft.Reporting.WinForms
Public Class FPVP
    ''' <summary>
    ''' Tick counter for Timer1, reset to 0 whenever direct printing starts.
    ''' </summary>
    Dim nnb = 0
    Dim ll = 0
    Private Declare Unicode Function BitBlt Lib "gdi32.DLL" (ByVal hdcDest As IntPtr,
         ByVal nXDest As Int32, ByVal nYDest As Int32, ByVal nWidth As Int32, ByVal nHeight As Int32,
         ByVal hdcSrc As IntPtr, ByVal nXSrc As Int32, ByVal nYSrc As Int32,
         ByVal dwRop As Int32) As Boolean
    ''' <summary>
    ''' Set by EnvoiPrint and read by pd_PrintPage; it holds the last screen capture.
    ''' </summary>
    Dim img As Bitmap
    Dim WithEvents pd As PrintDocument
    Dim WithEvents pd1 As PrintDocument

    ''' <summary>
    ''' Copies what is currently painted on the form's client area, pixel for pixel, into a new
    ''' bitmap of the same size, so hidden or unpainted parts come out blank.
    ''' </summary>
    Public Function CaptureForm1() As Bitmap
        Dim sourceGrfx As Graphics = Me.CreateGraphics()
        Dim memoryBmp As Bitmap = New Bitmap(Me.ClientRectangle.Width, Me.ClientRectangle.Height, sourceGrfx)
        Dim memoryGrfx As Graphics = Graphics.FromImage(memoryBmp)
        Dim dc1 As IntPtr = sourceGrfx.GetHdc()
        Dim dc2 As IntPtr = memoryGrfx.GetHdc()
        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, dc1, 0, 0, 13369376)
        ' Both device contexts are released before their Graphics objects are disposed.
        sourceGrfx.ReleaseHdc(dc1)
        memoryGrfx.ReleaseHdc(dc2)
        memoryGrfx.Dispose()
        sourceGrfx.Dispose()
        Return memoryBmp
    End Function
    Public Sub pd_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pd.PrintPage
        ' The image is shifted 220 right and 30 up from the margin corner; with 100-unit margins
        ' it lands at (320, 70).
        Dim px = e.MarginBounds.X + 220
        Dim py = e.MarginBounds.Y - 30
        e.Graphics.DrawImage(Me.img, px, py)
        ' Only one page is ever produced per Print call.
        e.HasMorePages = False
    End Sub
    Public Sub Save(ByVal viewer As ReportViewer, ByVal savePath As String)
        Dim mimeType As String = Nothing
        Dim encoding As String = Nothing
        Dim extension As String = Nothing
        Dim warnings() As Warning = Nothing
        Dim streamids() As String = Nothing
        Dim bytes As Byte() = viewer.LocalReport.Render("PDF", "", mimeType, encoding, extension, streamids, warnings)
        ' FileMode.Create overwrites any earlier PDF at this path.
        Using stream As New FileStream(savePath, FileMode.Create)
            stream.Write(bytes, 0, bytes.Length)
        End Using
    End Sub
  

    Public Sub EnvoiPrint()
        img = CaptureForm1()
        ' Assigning to the WithEvents field hooks pd_PrintPage to the new document.
        Me.pd = New PrintDocument()
        pd.DefaultPageSettings.Landscape = True
        pd.Print()
        ' When NbreB is 2, the same capture is printed a second time.
        If NbreB = 2 Then    '' pour la bp pour deux tiroirs
            pd.Print()
        End If

    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        nnb = nnb + 1
        ' The ninth tick saves, prints and closes the form.
        If nnb = 9 Then
            fich10 = Application.StartupPath & "\BPV.pdf"
            Save(Me.ReportViewer1, fich10)
            fich10 = Nothing

            EnvoiPrint()
            If NbreB = 2 Then    '' pour la bp pour deux tiroirs

            End If
            Timer1.Enabled = False
            Timer1.Stop()
            Me.Hide()
            Me.Visible = False
            Me.Hide()
            Me.Dispose()
        End If
        ' The twelfth tick closes the form without saving or printing.
        If nnb = 12 Then
            Timer1.Enabled = False
            Timer1.Stop()
            Me.Hide()
            Me.Visible = False
            Me.Hide()
            Me.Dispose()
        End If
    End Sub
    Private Sub FPVP_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If ImpDrct = True Then
            Timer1.Enabled = True
            Me.Visible = True
            nnb = 0
        End If
    End Sub

    Private Sub FPVP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The table must be filled before RefreshReport so the report shows current data.
        Me.TmpventeTableAdapter.Fill(Me.ChangeGDataSet.Tmpvente)
        nb = 0
        nb1 = 0
        Me.ReportViewer1.RefreshReport()
        ' Show returns before the window is activated here, so direct print starts its count at Load too.
        If ImpDrct = True Then Timer1.Enabled = True : nnb = 0
    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs)

    End Sub

    Private Sub ReportViewer1_Load_1(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
