Imports Microsoft.Reporting.WinForms
Imports System.IO
Imports System.Drawing.Printing
Public Class FPVP1B
    ''' <summary>
    ''' Counts Timer1 ticks since direct printing was armed; it is reset to 0 on Load and Activated
    ''' when ImpDrct is True.
    ''' </summary>
    Dim nnb = 0
    Dim ll = 0
    ''' <summary>
    ''' Holds the screen capture of the form that pd_PrintPage draws on the page.
    ''' </summary>
    Dim img As System.Drawing.Bitmap
    Private WithEvents pd, pd1 As PrintDocument

    ''' <summary>
    ''' Copies the client area, as drawn on screen, into a bitmap of the same size.
    ''' </summary>
    Public Function CaptureForm1() As System.Drawing.Bitmap
        Dim desk As System.Drawing.Graphics
        desk = Me.CreateGraphics
        Dim bmp As New System.Drawing.Bitmap(Me.ClientRectangle.Width, Me.ClientRectangle.Height, desk)
        ' CopyFromScreen reads the pixels on screen, so the form must be visible and uncovered or
        ' other windows end up in the image.
        Graphics.FromImage(bmp).CopyFromScreen(Me.PointToScreen(Point.Empty), Point.Empty, Me.ClientRectangle.Size)
        Return bmp
    End Function

    Public Sub pd_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pd.PrintPage
        Dim x, y As Integer
        ' The image is placed 80 units right of the left margin and 80 above the top one; with the
        ' default 100 margins that is (180, 20).
        x = e.MarginBounds.X + 80
        y = e.MarginBounds.Y - 80
        e.Graphics.DrawImage(img, x, y)
        e.HasMorePages = False
    End Sub

    Public Sub Save(ByVal viewer As Microsoft.Reporting.WinForms.ReportViewer, ByVal savePath As String)
        Dim bytes As Byte()
        Dim mimeType As String = Nothing
        Dim encoding As String = Nothing
        Dim extension As String = Nothing
        Dim streamids As String() = Nothing
        Dim warnings As Warning() = Nothing
        ' The local report is rendered as PDF bytes, and FileMode.Create replaces any file already
        ' at savePath.
        bytes = viewer.LocalReport.Render("PDF", "", mimeType, encoding, extension, streamids, warnings)
        Using fs As FileStream = New FileStream(savePath, FileMode.Create)
            fs.Write(bytes, 0, bytes.Length)
        End Using
    End Sub

    ''' <summary>
    ''' The form is captured once, and each Print call prints that same image on one page; a second
    ''' copy is printed when NbreB is 2.
    ''' </summary>
    Public Sub EnvoiPrint()
        img = CaptureForm1()
        pd = New PrintDocument
        pd.DefaultPageSettings.Landscape = False
        pd.Print()
        If NbreB = 2 Then
            pd.Print()
        End If
    End Sub

    Private Sub FPVP1B_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.TmpventeTableAdapter.Fill(Me.ChangeGDataSet.Tmpvente)
        Me.ReportViewer1.RefreshReport()
        If ImpDrct = True Then
            Timer1.Enabled = True
            Me.Visible = True
            nnb = 0
        End If
    End Sub

    Private Sub FPVP1B_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        nb = 0
        nb1 = 0
        Me.TmpventeTableAdapter.Fill(Me.ChangeGDataSet.Tmpvente)
        Me.ReportViewer1.RefreshReport()
        If ImpDrct = True Then Timer1.Enabled = True : nnb = 0
    End Sub

    ''' <summary>
    ''' Once nnb reaches 9, the report has had nine timer intervals to render before it is saved to
    ''' BPV.pdf in the startup folder, printed and closed.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        nnb = nnb + 1
        If nnb = 9 Then
            fich10 = Application.StartupPath & "\BPV.pdf"
            Save(Me.ReportViewer1, fich10)
            EnvoiPrint()
            fich10 = Nothing
            Me.Timer1.Enabled = False
            Me.Timer1.Stop()
            Me.Hide()
            Me.Visible = False
            Me.Close()
        End If
        If nnb = 12 Then
            Me.Timer1.Enabled = False
            Me.Timer1.Stop()
            Me.Hide()
            Me.Visible = False
            Me.Hide()
        End If
    End Sub

    Private Sub ReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
