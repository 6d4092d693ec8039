' Stand-in for the Visual Basic Power Packs (Microsoft.VisualBasic.PowerPacks), which this machine lacks: PrintForm
' prints an image of the form through a PrintDocument; ShapeContainer and OvalShape are plain stand-ins that let the
' designers that declare them run. Only the members Lornefen calls.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
        Inherits UserControl
    End Class

    Public Class OvalShape
        Inherits Component
    End Class

End Namespace

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component
        Public Property DocumentName As String = "document"
        Public Property Form As Form
        Public Property PrintAction As PrintAction = PrintAction.PrintToPrinter
        Public Property PrinterSettings As PrinterSettings
        Public Property PrintFileName As String

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>Prints an image of the form's client area, as it is on the screen, to the printer (or its file, or a preview, as PrintAction says).</summary>
        Public Sub Print()
            Dim area = Form.ClientSize
            Using bmp As New Bitmap(Math.Max(1, area.Width), Math.Max(1, area.Height)), doc As New PrintDocument()
                ' The form as the screen shows it (Mono's DrawToBitmap leaves out the controls on it).
                Using g = Graphics.FromImage(bmp)
                    g.CopyFromScreen(Form.PointToScreen(Point.Empty), Point.Empty, area)
                End Using
                doc.DocumentName = DocumentName
                If PrinterSettings IsNot Nothing Then doc.PrinterSettings = PrinterSettings
                If PrintAction = PrintAction.PrintToFile Then
                    doc.PrinterSettings.PrintToFile = True
                    doc.PrinterSettings.PrintFileName = PrintFileName
                End If
                AddHandler doc.PrintPage,
                    Sub(sender, e)
                        ' In points: the screen's 96 dots an inch, made smaller to fit the page when larger.
                        Dim m = e.MarginBounds, w = bmp.Width * 0.75F, h = bmp.Height * 0.75F
                        Dim k = Math.Min(1.0F, Math.Min(m.Width * 0.72F / w, m.Height * 0.72F / h))
                        e.Graphics.PageUnit = GraphicsUnit.Point
                        e.Graphics.DrawImage(bmp, m.Left * 0.72F, m.Top * 0.72F, w * k, h * k)
                    End Sub
                If PrintAction = PrintAction.PrintToPreview Then
                    Using preview As New PrintPreviewDialog With {.Document = doc}
                        preview.ShowDialog()
                    End Using
                Else
                    doc.Print()
                End If
            End Using
        End Sub
    End Class

End Namespace
