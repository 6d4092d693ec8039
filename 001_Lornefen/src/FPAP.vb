' Shows a purchase report filled from the Tmpachat table and can print it without user action.
' When ImpDrct is set at activation, Timer1 counts ticks in nnb. On the ninth tick the report is
' written to a PDF beside the executable, and the form's on-screen image is captured into img and
' printed landscape through pd, once or twice depending on NbreB. The form then closes, and the
' twelfth tick is a fallback shutdown. impression instead prints a file through the shell and
' returns to FMenu.
Imports System.IO
Imports System.Drawing.Printing

Public Class FPAP
    ''' <summary>
    ''' Tick counter for Timer1, reset to 0 on each ImpDrct activation so the 9th and 12th ticks
    ''' count from then.
    ''' </summary>
    Dim nnb = 0
    Dim ll = 0
    ''' <summary>
    ''' Set by EnvoiPrint before printing and drawn by pd_PrintPage, so the capture must come before
    ''' Print.
    ''' </summary>
    Dim img As Bitmap

    Private WithEvents pd As PrintDocument
    Private WithEvents pd1 As PrintDocument
    Private Declare Unicode Function BitBlt Lib "gdi32.DLL" Alias "BitBlt" (ByVal hdcDest As IntPtr, _
    ByVal nXDest As Integer, _
    ByVal nYDest As Integer, _
    ByVal nWidth As Integer, _
    ByVal nHeight As Integer, _
    ByVal hdcSrc As System.IntPtr, _
    ByVal nXSrc As Integer, _
    ByVal nYSrc As Integer, _
    ByVal dwRop As Integer) As Boolean
    ''' <summary>
    ''' BitBlt with SRCCOPY copies only what is on screen, so the form must be visible and uncovered
    ''' for a full image.
    ''' </summary>
    Function CaptureForm1() As Bitmap
        Dim g As Graphics = CreateGraphics()
        Dim gDest As Graphics
        Dim hdcSrc, hdcDest As IntPtr

        ' Create dans la même echelle que le graphique source
        Const SRCCOPY As Int32 = &HCC0020

        Dim bm As New Bitmap(Me.ClientRectangle.Width, Me.ClientRectangle.Height, g)

        ' Créer un graphique dans la Bitmap
        Dim memoryGraphics = Graphics.FromImage(bm)
        ' Aller chercher le contexte Device de priphérique pour les deux graphiques
        hdcSrc = g.GetHdc()
        hdcDest = memoryGraphics.GetHdc()

        ' Perform appel Win API BitBlt blt  pour transfer
        BitBlt(hdcDest, 0, 0, Me.ClientRectangle.Width, _
                          Me.ClientRectangle.Height, hdcSrc, 0, 0, SRCCOPY)

        ' Each HDC is released before its Graphics is disposed, because a Graphics holding an HDC
        ' rejects further calls.
        g.ReleaseHdc(hdcSrc)
        memoryGraphics.ReleaseHdc(hdcDest)
        g.Dispose()
        memoryGraphics.Dispose()

        ' Bitmap images of the Form
        Return bm

    End Function

    Public Sub pd_PrintPage(ByVal sender As Object, _
                        ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
                        Handles pd.PrintPage 'handles the printpage event.

        Dim X As New Integer
        Dim Y As New Integer

        ' With the default 100-unit margins this gives X = 100 + 180 = 280 and Y = 50.
        X = e.MarginBounds.X + 394 - 214
        Y = e.MarginBounds.Y - 50
        e.Graphics.DrawImage(img, X, Y)

        ' Each print job is one page.
        e.HasMorePages = False

    End Sub
    Public Sub Save(ByVal viewer As Microsoft.Reporting.WinForms.ReportViewer, ByVal savePath As String)
        Dim warnings As Microsoft.Reporting.WinForms.Warning()
        Dim streamids As String()
        Dim mimeType, encoding, filenameExtension As String
        ' The out arguments are filled by Render but only the bytes are kept.
        Dim bytes As Byte() = viewer.LocalReport.Render("PDF", "", mimeType, encoding, filenameExtension, streamids, warnings)
        ' FileMode.Create overwrites any previous BPA.pdf.
        Using fs As New IO.FileStream(savePath, System.IO.FileMode.Create)

            fs.Write(bytes, 0, bytes.Length)
        End Using
    End Sub

    Public Sub EnvoiPrint()

        img = CaptureForm1()
        pd = New PrintDocument()

        pd.DefaultPageSettings.Landscape = True
        ' Print raises PrintPage during the call; a second call sends a separate job as the second
        ' copy.
        pd.Print()
        If NbreB = 2 Then
            pd.Print()
        End If

    End Sub

    Private Sub FPA_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.TmpachatTableAdapter.Fill(Me.ChangeGDataSet.Tmpachat)

        Me.ReportViewer1.RefreshReport()

        ' The form is made visible so the later screen capture has content.
        If ImpDrct Then
            Timer1.Enabled = True
            Visible = True
            nnb = 0

        End If

    End Sub

    Private Sub FPAP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        nb = 0 : nb1 = 0
        Me.TmpachatTableAdapter.Fill(Me.ChangeGDataSet.Tmpachat)

        Me.ReportViewer1.RefreshReport()
    End Sub

    Public Sub impression(ByVal pathFile As String)
        Dim processImp As New Process
        Try

            processImp.StartInfo.FileName = pathFile

            ' The shell opens the file's registered application with its print action, which
            ' requires UseShellExecute.
            processImp.StartInfo.Verb = "Print"
            processImp.StartInfo.CreateNoWindow = True
            processImp.StartInfo.UseShellExecute = True
            Dim started As Boolean = processImp.Start()

            If started Then
                processImp.WaitForExit()
            End If
            processImp.Dispose()
            Me.Close()
            FMenu.Show()
        Catch ex As Exception
            processImp.Dispose()
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        nnb = nnb + 1
        ' On Error Resume Next lets the form still close if saving or printing fails.
        If nnb = 9 Then
            On Error Resume Next
            fich10 = Application.StartupPath & "\BPA.pdf"

            Save(Me.ReportViewer1, fich10)
            EnvoiPrint()
            If NbreB = 2 Then

            End If
            Me.Close()
            fich10 = Nothing
            Timer1.Enabled = False
            Timer1.Stop()
            Me.Hide()
            Me.Visible = False

            Me.Hide()
            Me.Dispose()
        End If
        ' Closes the form if it is still open three ticks after the print step.
        If nnb = 12 Then
            Timer1.Enabled = False
            Timer1.Stop()
            Me.Visible = False
            Me.Close()
            Me.Dispose()

        End If
    End Sub

    Private Sub ReportViewer1_Load(sender As System.Object, e As System.EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
