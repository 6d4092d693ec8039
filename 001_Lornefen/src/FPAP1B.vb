' Shows a purchase report from the Tmpachat table. In direct-print mode, a timer counts ticks
' after activation. At the ninth tick it renders the report to BPA.pdf in the startup folder. It
' then captures the form's client area as a bitmap and prints it, or prints it twice when NbreB is
' 2. The form then closes and hides.
Imports Microsoft.Reporting.WinForms
Imports System.Net.Mail
Imports System.IO
Imports System.Text
Imports System.Security.Cryptography
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Public Class FPAP1B
    ''' <summary>
    ''' Tick counter for Timer1, reset on activation in direct-print mode; 9 triggers the save and
    ''' print, 12 stops the timer.
    ''' </summary>
    Dim nnb = 0
    Dim ll = 0
    ''' <summary>
    ''' Screenshot set by EnvoiPrint before Print is called and drawn by pd_PrintPage.
    ''' </summary>
    Dim img As System.Drawing.Bitmap
    Private WithEvents pd, pd1 As PrintDocument
    <DllImport("gdi32.DLL", SetLastError:=True, CharSet:=System.Runtime.InteropServices.CharSet.Unicode)> _
    Private Shared Function BitBlt(ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    End Function

    ''' <summary>
    ''' Builds a bitmap the size of the client area, compatible with the form's graphics, and fills
    ''' it with BitBlt from the form's device context into the bitmap's.
    ''' </summary>
    Public Function CaptureForm1() As System.Drawing.Bitmap
        Dim desk As System.Drawing.Graphics
        desk = Me.CreateGraphics
        Dim bmp As New System.Drawing.Bitmap(Me.ClientRectangle.Width, Me.ClientRectangle.Height, desk)
        Dim mm As Graphics
        mm = Graphics.FromImage(bmp)
        Dim dc1 As IntPtr
        Dim dc2 As IntPtr
        dc1 = desk.GetHdc
        dc2 = mm.GetHdc
        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, dc1, 0, 0, 13369376)
        ' Each HDC taken with GetHdc is released before its Graphics is disposed.
        desk.ReleaseHdc(dc1)
        mm.ReleaseHdc(dc2)
        mm.Dispose()
        desk.Dispose()
        Return bmp
    End Function
    ' mettre en référence la classe PrintDocument concernant les printing avec windows dans la liste des class target
    Public Sub pd_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pd.PrintPage
        Dim x, y As Integer
        ' The image is drawn at natural size, 80 units right of the left margin and 80 above the
        ' top margin, on a single page.
        x = e.MarginBounds.X + 80
        y = e.MarginBounds.Y - 80
        e.Graphics.DrawImage(img, x, y)
        ' stop printing
        e.HasMorePages = False
    End Sub

    Public Sub Save(ByVal viewer As Microsoft.Reporting.WinForms.ReportViewer, ByVal savePath As String)
        Dim bytes As Byte()
        Dim mimeType As String = Nothing
        Dim encoding As String = Nothing
        Dim extension As String = Nothing
        Dim streamids As String() = Nothing
        Dim warnings As Warning() = Nothing
        ' The empty device-info string means default PDF settings; the out parameters are filled
        ' but not read.
        bytes = viewer.LocalReport.Render("PDF", "", mimeType, encoding, extension, streamids, warnings)
        ' FileMode.Create overwrites any existing file at savePath.
        Using fs As FileStream = New FileStream(savePath, FileMode.Create)
            fs.Write(bytes, 0, bytes.Length)
        End Using
    End Sub
    Public Sub EnvoiPrint()
        'First, declare an imageobject used to hold the screenshot
        img = CaptureForm1()
        pd = New PrintDocument
        pd.DefaultPageSettings.Landscape = False
        ' Each Print call raises PrintPage once, so NbreB = 2 yields two identical pages.
        pd.Print()
        If NbreB = 2 Then
            pd.Print()
        End If

    End Sub
    Private Sub FPA_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.TmpachatTableAdapter.Fill(Me.ChangeGDataSet.Tmpachat)
        Me.ReportViewer1.RefreshReport()
        ' Activated fires each time the form regains focus, so the refill and refresh repeat, and
        ' the direct-print countdown restarts from zero.
        If ImpDrct = True Then
            Timer1.Enabled = True
            Me.Visible = True
            nnb = 0
        End If
    End Sub

    Private Sub FPAP_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        nb = 0
        nb1 = 0
        Me.TmpachatTableAdapter.Fill(Me.ChangeGDataSet.Tmpachat)

        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.RefreshReport()
    End Sub
    Public Sub impression(ByVal pathFile As String)
        Dim imprimer As New Process
        Try
            imprimer.StartInfo.FileName = pathFile
            imprimer.StartInfo.Verb = "Print"
            imprimer.StartInfo.CreateNoWindow = True
            imprimer.StartInfo.UseShellExecute = True
            imprimer.Start()
            ' Blocks until the shell's print process exits; only then does the form close and
            ' FMenu appear. On an exception the form stays open.
            imprimer.WaitForExit()
            imprimer.Dispose()
            Me.Close()
            FMenu.Show()

        Catch ex As Exception
            imprimer.Dispose()
        End Try

    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        nnb = nnb + 1
        If nnb = 9 Then
            ' The PDF is written before EnvoiPrint, so the file exists even if printing fails.
            fich10 = Application.StartupPath & "\BPA.pdf"
            Save(Me.ReportViewer1, fich10)
            EnvoiPrint()
            Me.Close()
            fich10 = Nothing
            If NbreB = 2 Then
                Me.Close()
                fich10 = Nothing
            End If
            Me.Timer1.Enabled = False
            Me.Timer1.Stop()
            Me.Hide()
            Me.Visible = False
            Me.Hide()

        End If

        ' Stops the timer and hides the form when the counter reaches 12.
        If nnb = 12 Then
            Me.Timer1.Enabled = False
            Me.Timer1.Stop()
            Me.Hide()
            Me.Visible = False
            Me.Hide()
        End If
    End Sub

    Private Sub ReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub ReportViewer1_Load_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
