' Shows a report of the Tmpachat table, filled through a table adapter, and prints a screenshot of
' the form. On load and on each activation the form refills the table, refreshes the viewer,
' resets nnb and starts Timer1. On the ninth tick EnvoiPrint copies the client area into img with
' BitBlt and prints it through pd, whose PrintPage handler draws img. After that the form closes
' and disposes itself. Separate helpers render the report to a PDF file, open BPA.pdf through the
' shell, or shell-print a file and then return to FMenu.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Runtime.InteropServices
Imports Microsoft.Reporting.WinForms
Public Class FPA
  ''' <summary>
  ''' Counts Timer1 ticks since the last activation; the automatic print fires when it reaches 9.
  ''' </summary>
  Dim nnb = 0
  Dim ll = 0
  Private Declare Unicode Function BitBlt Lib "gdi32.DLL" _
       (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, _
       ByVal nYDest As Integer, ByVal nWidth As Integer, _
       ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, _
       ByVal nXSrc As Integer, ByVal nYSrc As Integer, _
       ByVal dwRop As Integer) As Boolean
  ''' <summary>
  ''' Snapshot read by pd_PrintPage, so EnvoiPrint must capture it before calling pd.Print.
  ''' </summary>
  Dim img As Bitmap
  Dim WithEvents pd As Printing.PrintDocument


  ''' <summary>
  ''' Opens BPA.pdf from the startup folder through the shell with the runas verb, then blocks until
  ''' the launched process exits.
  ''' </summary>
  Public Sub Aprc()
    Dim startInfo As New ProcessStartInfo()
    Dim proc As New Process()
    Dim output As String = proc.StartInfo.FileName
    With startInfo
      .UseShellExecute = True
      .FileName = Application.StartupPath & "\BPA.pdf"
      .Arguments = Application.StartupPath & "\BPA.pdf"
      .WindowStyle = ProcessWindowStyle.Hidden
      .Verb = "runas"
    End With
    proc = Process.Start(startInfo)
    ' Process.Start can return Nothing when the shell hands the file to an already running
    ' process, so the wait is skipped in that case.
    If proc IsNot Nothing Then proc.WaitForExit()
  End Sub
  ''' <summary>
  ''' Copies the form's client area into a new bitmap of the same size; the caller owns it and must
  ''' dispose it.
  ''' </summary>
  Function CaptureForm1() As Bitmap
    Dim sourceDC As IntPtr
    Dim destinDC As IntPtr
    Dim sourceGraphic As Graphics = Me.CreateGraphics()

    Dim destinationImage As New Bitmap(Me.ClientRectangle.Width, _
         Me.ClientRectangle.Height, sourceGraphic)
    Dim destinGraphic As Graphics = Graphics.FromImage( _
         destinationImage)

    ' Both HDCs are released before their Graphics objects are disposed, because a Graphics cannot
    ' be drawn on while its HDC is held.
    sourceDC = sourceGraphic.GetHdc()
    destinDC = destinGraphic.GetHdc()

    ' &HCC0020 is SRCCOPY, a plain pixel copy from origin to origin at full client size.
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
    ' Shifts the image 120 units up and left of the margin corner; with a 100-unit margin it is
    ' drawn at (-20, -20).
    Dim x As Integer = e.MarginBounds.X - 120
    Dim y As Integer = e.MarginBounds.Y - 120
    e.Graphics.DrawImage(img, x, y)
    e.HasMorePages = False
  End Sub
  ''' <summary>
  ''' Renders the local report to PDF bytes and writes them to savePath, replacing any existing file
  ''' because of FileMode.Create.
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
  Dim WithEvents pd1 As System.Drawing.Printing.PrintDocument
  Public Sub EnvoiPrint()
    If img IsNot Nothing Then img.Dispose()
    img = CaptureForm1()

    ' pd1 is created and disposed but never printed.
    pd = New Printing.PrintDocument
    pd1 = New Printing.PrintDocument
    pd.DefaultPageSettings.Landscape = False
    ' Portrait unless defNbre is 1.
    If defNbre = 1 Then pd.DefaultPageSettings.Landscape = True
    pd.Print()
    ' A second copy reuses the same document and snapshot.
    If NbreB = 2 Then
      pd.Print()
    End If
    pd.Dispose()
    pd1.Dispose()
  End Sub
  ''' <summary>
  ''' Sends a file to its shell Print verb and waits for the handler to exit, then closes this form
  ''' and shows FMenu; on an exception it shows the message and the form stays open.
  ''' </summary>
  Public Sub impression(ByVal pathFile As String)
    Dim Process1 As New Process()
    Try
      Process1.StartInfo.FileName = pathFile
      Process1.StartInfo.Verb = "Print"
      Process1.StartInfo.CreateNoWindow = True
      Process1.StartInfo.UseShellExecute = True
      ' Start returns False when no new process was created, and then there is nothing to wait
      ' for.
      If Process1.Start() Then Process1.WaitForExit()
      Process1.Dispose()
      Me.Close()
      FMenu.Show()
    Catch ex As Exception
      Process1.Dispose()
      MessageBox.Show(ex.Message)
    End Try
  End Sub


  ''' <summary>
  ''' Nine ticks after activation the form prints once and then closes and disposes itself, so each
  ''' activation triggers at most one print cycle.
  ''' </summary>
  Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

    nnb = nnb + 1
    If nnb = 9 Then
      EnvoiPrint()
      Timer1.Enabled = False
      Timer1.Stop()
      Me.Visible = False
      Timer1.Enabled = False
      Timer1.Stop()
      Me.Visible = False
      Me.Close()
      Me.Dispose()


    End If
  End Sub

  ''' <summary>
  ''' Each activation refills the table and restarts the tick count, which starts a new print cycle.
  ''' </summary>
  Private Sub FPA_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
    TmpachatTableAdapter.Fill(Me.ChangeGDataSet.Tmpachat)
    Me.ReportViewer1.RefreshReport()

    Timer1.Enabled = True
    Me.Visible = True
    nnb = 0


  End Sub

  Private Sub FPA_Load(sender As Object, e As System.EventArgs) Handles Me.Load
    Me.TmpachatTableAdapter.Fill(Me.ChangeGDataSet.Tmpachat)
    Me.ReportViewer1.RefreshReport()
  End Sub

  Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

  End Sub
End Class
