' Exports the form's report to a PDF file and prints a screen capture of the form, all driven by a
' timer. Timer1 counts ticks in nnb, and on the ninth tick it saves the PDF, captures and prints
' the form, and stops and hides it. The shared img field connects the steps: the capture methods
' fill it and pd_PrintPage draws it, so img must be set before pd.Print is called.
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Imports System.IO

Public Class FpaI

    Dim nnb As Object = 0
    Dim ll As Object = 0

    Dim img As Bitmap
    Dim WithEvents pd As PrintDocument

    Private Declare Unicode Function BitBlt Lib "gdi32.DLL" (ByVal hdcDest As IntPtr,
         ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer,
         ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer,
         ByVal dwRop As Integer) As Boolean

    ''' <summary>
    ''' Copies the pixels currently shown in the form's client area into a new bitmap, and the
    ''' caller owns that bitmap.
    ''' </summary>
    Public Function CaptureForm1() As System.Drawing.Bitmap

        Dim grahH As Graphics = Me.CreateGraphics()

        Dim img As New Bitmap(Me.ClientRectangle.Width, Me.ClientRectangle.Height, grahH)

        Dim grahI As Graphics = Graphics.FromImage(img)


        Dim hdcFrom As IntPtr = grahH.GetHdc()
        Dim hdcTo As IntPtr = grahI.GetHdc()

        ' &HCC0020 is the SRCCOPY raster operation, which copies source pixels directly.
        BitBlt(hdcTo, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height,
                 hdcFrom, 0, 0, &HCC0020)

        ' Both device context handles are released before their Graphics objects are disposed.
        grahH.ReleaseHdc(hdcFrom)
        grahI.ReleaseHdc(hdcTo)
        grahH.Dispose()
        grahI.Dispose()

        Return img

    End Function

    Sub pd_PrintPage(ByVal sender As Object, ByVal e As Printing.PrintPageEventArgs) Handles pd.PrintPage

        ' Shifts the image 80 left and 120 up from the margin corner, so margins of 100 place it
        ' at (20, -20).
        Dim l1 As Integer = e.MarginBounds.X - 80
        Dim r1 As Integer = e.MarginBounds.Y - 120
        e.Graphics.DrawImage(img, l1, r1)

        e.HasMorePages = False

    End Sub

    Sub Save(ByVal viewer As ReportViewer, ByVal savePath As String)
        ' Renders the local report as PDF bytes, and FileMode.Create replaces any existing file.
        Dim bytes As Byte() = viewer.LocalReport.Render("PDF", "", Nothing, Nothing, Nothing, Nothing, Nothing)
        Using stream As New FileStream(savePath, FileMode.Create)
            stream.Write(bytes, 0, bytes.Length)
        End Using
    End Sub
    ''' <summary>
    ''' Captures the form and prints it as a single page, in landscape only when defNbre is 1.
    ''' </summary>
    Public Sub EnvoiPrint()

        img = CaptureForm1()

        pd = New System.Drawing.Printing.PrintDocument


        With pd
            pd.DefaultPageSettings.Landscape = False
            If defNbre = 1 Then pd.DefaultPageSettings.Landscape = True
            .Print()

        End With

    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        ' Only the ninth and twelfth ticks trigger actions.
        nnb = nnb + 1

        If nnb = 9 Then

            fich10 = Application.StartupPath & "\BPV.pdf"
            Save(ReportViewer1, fich10)
            EnvoiPrint()

            ' The second copy is printed in portrait, and only when ImpDrct is True.
            If NbreB = 2 Then

                If img IsNot Nothing Then img.Dispose()
                If pd IsNot Nothing Then pd.Dispose()
                img = CaptureForm1()
                pd = New System.Drawing.Printing.PrintDocument

                pd.DefaultPageSettings.Landscape = False

                If ImpDrct = True Then pd.Print()
            End If

            Timer1.Enabled = False

            Timer1.Stop()
            Me.Visible = False

            Me.Hide()

        End If

        If nnb = 12 Then

            Timer1.Enabled = False
            Timer1.Stop()
            Me.Hide()
            Me.Visible = False
            Me.Hide()

        End If


    End Sub

    Private Sub FpaI_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.ReportViewer1.RefreshReport()
    End Sub


    Private Sub ReportViewer1_Load(sender As System.Object, e As System.EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
