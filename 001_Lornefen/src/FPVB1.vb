' Shows a report of the Tmpvente table and, when ImpDrct is set, exports and prints it without
' user action. Load fills the data set and refreshes ReportViewer1, and both Load and Activated
' enable Timer1 and reset the tick counter nnb. On the ninth tick the report is rendered to
' BPV.pdf beside the executable. The form's client area is then captured into img with BitBlt and
' printed through pd, once or twice depending on NbreB, before the form closes. img is shared
' between the capture and the PrintPage handler, so it must be set before pd.Print runs.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports Microsoft.VisualBasic.PowerPacks

Public Class FPVB1

    ''' <summary>
    ''' Counts Timer1 ticks since the form was loaded or last activated; reaching 9 starts the save
    ''' and print sequence.
    ''' </summary>
    Dim nnb = 0
    Dim ll = 0
    Dim img As Bitmap
    Declare Unicode Function BitBlt Lib "gdi32.DLL" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, _
                                            ByVal nYDest As Integer, ByVal nWidth As Integer, _
                                            ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, _
                                            ByVal nXSrc As Integer, ByVal nYSrc As Integer, _
                                            ByVal dwRop As Integer) As Boolean

    ''' <summary>
    ''' Builds a bitmap the size of the client area and block-copies the window's pixels into it, so
    ''' the caller owns the result and must dispose it. Both device contexts are released before
    ''' their Graphics objects are disposed.
    ''' </summary>
    Public Function CaptureForm1() As Bitmap
        Dim g1 As Graphics = Me.CreateGraphics()
        Dim MyImage As New Bitmap(Me.ClientRectangle.Width, Me.ClientRectangle.Height, g1)
        Dim g2 As Graphics = Graphics.FromImage(MyImage)
        Dim dc1 As IntPtr = g1.GetHdc()
        Dim dc2 As IntPtr = g2.GetHdc()
        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, dc1, 0, 0, 13369376)
        g1.ReleaseHdc(dc1)
        g2.ReleaseHdc(dc2)
        g1.Dispose()
        g2.Dispose()
        Return MyImage
    End Function

    Private Sub FPVB1_Activated(sender As Object, e As EventArgs)
        If ImpDrct Then
            Timer1.Enabled = True
            Timer1.Start()
            Me.Visible = True
            nnb = 0

        End If
    End Sub


    ''' <summary>
    ''' Declared WithEvents so that assigning a new PrintDocument to pd in EnvoiPrint hooks
    ''' pd_PrintPage automatically.
    ''' </summary>
    Private WithEvents pd As System.Drawing.Printing.PrintDocument
    Private WithEvents pd1 As System.Drawing.Printing.PrintDocument

    Public Sub pd_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pd.PrintPage

        Dim marginX As Integer = (e.MarginBounds.X) + 30
        ' Places the image 30 units right of and 120 units above the top-left corner of the margin
        ' box.
        Dim marginY As Integer = (e.MarginBounds.Y) - 120
        e.Graphics.DrawImage(img, marginX, marginY)
        ' Each print job is a single page holding the whole capture.
        e.HasMorePages = False

    End Sub

    Public Sub Save(ByVal viewer As Microsoft.Reporting.WinForms.ReportViewer, ByVal savePath As String)

        Dim bytes As Byte() = viewer.LocalReport.Render("PDF", "")
        ' FileMode.Create overwrites any existing file, so each run replaces the previous PDF.
        Using fs As New FileStream(savePath, System.IO.FileMode.Create)
            fs.Write(bytes, 0, bytes.Length)
        End Using

    End Sub
    Public Sub EnvoiPrint()
        ' Frees the previous capture's GDI resources before replacing it.
        If img IsNot Nothing Then img.Dispose()
        img = CaptureForm1()


        pd = New PrintDocument()
        pd.DefaultPageSettings.Landscape = False
        pd.Print()
        ' When NbreB is 2, the same capture is sent again as a second print job.
        If NbreB = 2 Then
            pd.Print()
        End If

    End Sub


    Private Sub FPA_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        If ImpDrct Then
            Timer1.Enabled = True

            Me.Visible = True
            nnb = 0


        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        nnb = nnb + 1
        ' Because Activated resets nnb to 0, reactivating the form before the ninth tick restarts
        ' the count.
        If nnb = 9 Then
            fich10 = Application.StartupPath & "\BPV.pdf"
            Save(Me.ReportViewer1, fich10)
            fich10 = Nothing
            EnvoiPrint()
            ' Replaces the bitmap used by the print jobs with a fresh capture of the form.
            If img IsNot Nothing Then img.Dispose()
            img = CaptureForm1()
            If NbreB = 2 Then

            End If

            Timer1.Enabled = False
            Timer1.Stop()
            Me.Hide()
            Me.Visible = False
            Me.Close()

        End If
        If nnb = 12 Then
            Timer1.Enabled = False
            Timer1.Stop()
            Me.Hide()
            Me.Visible = False
            Me.Hide()
        End If
    End Sub


    Private Sub FPVB1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TmpventeTableAdapter.Fill(Me.ChangeGDataSet.Tmpvente)

        nb = 0
        nb1 = 0
        Me.ReportViewer1.RefreshReport()
        ' Show returns before the window is activated here, so direct print starts its count at Load too.
        If ImpDrct = True Then Timer1.Enabled = True : nnb = 0
    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
