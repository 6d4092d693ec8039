' Shows a report filled from the Tmpvente table and, when direct printing is requested, prints it
' with no user action. Load or Activated enables Timer1 and resets nnb when ImpDrct is True or ll
' is 1. Each tick counts up, and the ninth saves the report as BPV.pdf in the startup folder,
' captures the form's client area, prints it and closes the form. EnvoiPrint stores the capture in
' img before calling Print, which raises pd_PrintPage to draw it. Aprc opens that PDF through the
' shell and waits for it to close.
Imports System
Public Class FPV
    ''' <summary>
    ''' Tick counter, reset to 0 whenever the timer is enabled; 9 triggers save and print, and 12
    ''' only hides the form.
    ''' </summary>
    Dim nnb = 0
    Dim ll = 0
    Private Declare Unicode Function BitBlt Lib "gdi32.DLL" Alias "BitBlt" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    ''' <summary>
    ''' Set by EnvoiPrint and read by pd_PrintPage, so it must be assigned before pd.Print.
    ''' </summary>
    Dim img As Bitmap
    Dim WithEvents pd As Printing.PrintDocument, pd1 As Printing.PrintDocument

    Public Sub Aprc()
        On Error Resume Next
        Dim psi As New ProcessStartInfo
        Dim p As New Process
        Dim s1 As String = p.StartInfo.FileName
        With psi
            .UseShellExecute = True
            .FileName = Application.StartupPath & "\BPV.pdf"
            .Arguments = Application.StartupPath & "\BPV.pdf"
            .WindowStyle = ProcessWindowStyle.Normal
            .Verb = "runas"
        End With
        p = Process.Start(psi)
        p.WaitForExit()
    End Sub

    Public Function CaptureForm1() As Bitmap
        On Error Resume Next
        ' Pixels are copied from the form's own device context into a bitmap the size of the
        ' client area.
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim memoryImage As New Bitmap(Me.ClientRectangle.Width, Me.ClientRectangle.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        Dim dc1 As IntPtr = myGraphics.GetHdc
        Dim dc2 As IntPtr = memoryGraphics.GetHdc
        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, dc1, 0, 0, 13369376)
        myGraphics.ReleaseHdc(dc1)
        memoryGraphics.ReleaseHdc(dc2)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
        Return memoryImage
    End Function

    Public Sub pd_PrintPage(ByVal sender As Object, _
           ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
          Handles pd.PrintPage

        ' Offsets the image 120 units up and left of the margin corner; margins starting at
        ' (100,100) place it at (-20,-20).
        Dim ImgWidth As Integer = CInt(e.MarginBounds.X) - 120
        Dim ImgHeight As Integer = CInt(e.MarginBounds.Y) - 120
        e.Graphics.DrawImage(img, ImgWidth, ImgHeight)
        e.HasMorePages = False
    End Sub

    Public Sub Save(ByVal viewer As Microsoft.Reporting.WinForms.ReportViewer, _
                               ByVal savePath As String)
        ' The returned array is the whole PDF file, written unchanged below; FileMode.Create
        ' replaces any existing file at that path.
        Dim bytes As Byte() = viewer.LocalReport.Render("PDF", "", Nothing, Nothing, Nothing, Nothing, Nothing)
        Using stream As New System.IO.FileStream(savePath, System.IO.FileMode.Create)
            stream.Write(bytes, 0, bytes.Length)
        End Using
    End Sub

    Public Sub EnvoiPrint()
        img = CaptureForm1()
        pd = New Printing.PrintDocument
        pd.DefaultPageSettings.Landscape = False
        ' A defNbre of 1 prints landscape; any other value leaves portrait.
        If defNbre = 1 Then pd.DefaultPageSettings.Landscape = True
        pd.Print()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        nnb += 1
        If nnb = 9 Then
            fich10 = Application.StartupPath & "\BPV.pdf"
            Save(ReportViewer1, fich10)
            EnvoiPrint()
            Timer1.Enabled = False
            Timer1.Stop()
            Me.Visible = False
            Me.Close()
            Timer1.Enabled = False
            Timer1.Stop()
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

    Private Sub FPV_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Each activation restarts the count at zero, so refocusing the window postpones the ninth
        ' tick.
        If ImpDrct = True Or ll = 1 Then
            Timer1.Enabled = True : nnb = 0
        Else
            Timer1.Enabled = False : Timer1.Stop()
            ImpDrct = False
        End If
      
    End Sub

    Private Sub FPV_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.TmpventeTableAdapter.Fill(Me.ChangeGDataSet.Tmpvente)

        Me.ReportViewer1.RefreshReport()
        nb = 0 : nb1 = 0
        ' Show returns before the window is activated here, so direct print starts its count at Load
        ' too; ll keeps that this form prints.
        If ImpDrct = True Then Timer1.Enabled = True : nnb = 0 : ll = 1
    End Sub

    Private Sub ReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
