' Works like FPA, but only auto-prints when ImpDrct is True at activation. On the ninth tick it
' saves the report as BPA.pdf in the startup folder, captures and prints the form, prints a second
' copy when NbreB is 2, and then hides and disposes itself. EnvoiPrint and the Disposed handler
' share img and pd, and each replacement disposes the previous one.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Runtime.InteropServices
Imports Microsoft.Reporting.WinForms
Public Class FPA1B
  ''' <summary>
  ''' Tick counter reset on activation; 9 triggers the save and print, and 12 closes the form.
  ''' </summary>
  Dim nnb = 0
  Dim ll = 0
  Private Declare Unicode Function BitBlt Lib "gdi32.DLL" _
       (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, _
       ByVal nYDest As Integer, ByVal nWidth As Integer, _
       ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, _
       ByVal nXSrc As Integer, ByVal nYSrc As Integer, _
       ByVal dwRop As Integer) As Boolean
  Dim img As Bitmap
  Dim WithEvents pd As Printing.PrintDocument

  Function CaptureForm1() As Bitmap
    Dim sourceDC As IntPtr
    Dim destinDC As IntPtr
    Dim sourceGraphic As Graphics = Me.CreateGraphics()

    Dim destinationImage As New Bitmap(Me.ClientRectangle.Width, _
         Me.ClientRectangle.Height, sourceGraphic)
    Dim destinGraphic As Graphics = Graphics.FromImage( _
         destinationImage)

    sourceDC = sourceGraphic.GetHdc()
    destinDC = destinGraphic.GetHdc()

    ' SRCCOPY: a straight pixel copy of the whole client area.
    BitBlt(destinDC, 0, 0, Me.ClientRectangle.Width, _
         Me.ClientRectangle.Height, sourceDC, 0, 0, _
         &HCC0020)

    sourceGraphic.ReleaseHdc(sourceDC)
    destinGraphic.ReleaseHdc(destinDC)
    sourceGraphic.Dispose()
    destinGraphic.Dispose()

    Return destinationImage

  End Function
  Public Sub pd_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
         Handles pd.PrintPage
    ' Moves the image 30 right and 80 up from the margin corner; a 100-unit margin gives (130,
    ' 20).
    Dim x As Integer = e.MarginBounds.X + 30
    Dim y As Integer = e.MarginBounds.Y - 80
    e.Graphics.DrawImage(img, x, y)
    e.HasMorePages = False
  End Sub
  ''' <summary>
  ''' Writes the viewer's PDF rendering to savePath, overwriting any existing file.
  ''' </summary>
  Public Sub Save(ByVal viewer As ReportViewer, ByVal savePath As String)
    Dim mimeType As String = Nothing
    Dim encoding As String = Nothing
    Dim extension As String = Nothing
    Dim streamids As String() = Nothing
    Dim warnings As Warning() = Nothing
    Dim bytes As Byte() = viewer.LocalReport.Render("PDF", "", mimeType, encoding, extension, streamids, warnings)

    Using fs As New FileStream(savePath, FileMode.Create)
      fs.Write(bytes, 0, bytes.Length)
    End Using
  End Sub
  ''' <summary>
  ''' Leaves pd holding the document just printed, which Timer1_Tick then prints again for a second
  ''' copy.
  ''' </summary>
  Public Sub EnvoiPrint()
    If img IsNot Nothing Then img.Dispose()
    If pd IsNot Nothing Then pd.Dispose()
    img = CaptureForm1()
    pd = New Printing.PrintDocument
    pd.DefaultPageSettings.Landscape = False
    pd.Print()
  End Sub

  ''' <summary>
  ''' Frees the last snapshot and document whenever the form is disposed, including by Timer1_Tick.
  ''' </summary>
  Private Sub FPA1B_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed
    If img IsNot Nothing Then img.Dispose()
    If pd IsNot Nothing Then pd.Dispose()
  End Sub

  Private Sub FPA1B_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated

    ' Without ImpDrct the timer is stopped, so the form only displays the report.
    If ImpDrct = True Then
      Timer1.Enabled = True
      Me.Visible = True
      nnb = 0
    Else
      Timer1.Enabled = False
      Timer1.Stop()
    End If

  End Sub

  Private Sub FPA1B_Load(sender As Object, e As System.EventArgs) Handles Me.Load
    Me.TmpachatTableAdapter.Fill(Me.ChangeGDataSet.Tmpachat)

    Me.ReportViewer1.RefreshReport()
    Me.ReportViewer1.RefreshReport()

  End Sub
  Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
    nnb = nnb + 1
    If nnb = 9 Then
      ' fich10 holds the PDF path only for this save and is cleared right after.
      fich10 = Application.StartupPath & "\BPA.pdf"

      Save(Me.ReportViewer1, fich10)
      fich10 = Nothing
      EnvoiPrint()
      ' The second copy reprints pd with the same img.
      If NbreB = 2 Then pd.Print()
      Timer1.Enabled = False
      Timer1.Stop()
      Me.Hide()

      Me.Visible = False
      Me.Hide()
      Dispose()
    End If
    ' The twelfth tick hides and disposes the form without saving or printing.
    If nnb = 12 Then
      Timer1.Enabled = False
      Timer1.Stop()
      Me.Hide()

      Me.Visible = False
      Me.Hide()
      Dispose()
    End If
  End Sub


End Class
