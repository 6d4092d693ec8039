' Stand-in for the ReportViewer control (Microsoft.Reporting.WinForms), a report renderer this machine lacks and
' whose report designs (.rdlc) are not in the project: the control shows the rows of the data source it is given
' in a grid, and LocalReport.Render("PDF") returns a PDF listing those rows; of the toolbar, only its Print button,
' which prints those pages to the default printer. Only the members Lornefen calls.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits UserControl
        Private ReadOnly grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                                                       .AllowUserToDeleteRows = False, .BackgroundColor = Drawing.Color.White}
        Private ReadOnly toolBar As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
        Public ReadOnly Property LocalReport As New LocalReport()

        Public Property ShowToolBar As Boolean
            Get
                Return toolBar.Visible
            End Get
            Set(value As Boolean)
                toolBar.Visible = value
            End Set
        End Property

        Public Sub New()
            Controls.Add(grid)
            toolBar.Items.Add("Print", Nothing, Sub() LocalReport.Print())
            Controls.Add(toolBar)
        End Sub

        ''' <summary>Shows the rows of the report's (first) data source.</summary>
        Public Sub RefreshReport()
            grid.DataSource = If(LocalReport.DataSources.Count > 0, LocalReport.DataSources(0).Value, Nothing)
        End Sub
    End Class

    Public Delegate Function CreateStreamCallback(name As String, extension As String, encoding As Text.Encoding, mimeType As String, willSeek As Boolean) As IO.Stream

    Public Class LocalReport
        Public Property ReportEmbeddedResource As String
        Public Property ReportPath As String
        Public ReadOnly Property DataSources As New ReportDataSourceCollection()

        ''' <summary>Writes the report into the stream that createStream gives: a PDF, the one form this stand-in renders.</summary>
        Public Sub Render(format As String, deviceInfo As String, createStream As CreateStreamCallback, ByRef warnings As Warning())
            Dim bytes = Render(format, deviceInfo, Nothing, Nothing, Nothing, Nothing, warnings)
            createStream(Name(), "pdf", Nothing, "application/pdf", False).Write(bytes, 0, bytes.Length)
        End Sub

        Public Function Render(format As String, deviceInfo As String) As Byte()
            Return Render(format, deviceInfo, Nothing, Nothing, Nothing, Nothing, Nothing)
        End Function

        ''' <summary>The report as a PDF file: its name, then each row of each data source, field by field.</summary>
        Public Function Render(format As String, deviceInfo As String, ByRef mimeType As String, ByRef encoding As String,
                               ByRef fileNameExtension As String, ByRef streams As String(), ByRef warnings As Warning()) As Byte()
            mimeType = "application/pdf" : encoding = Nothing : fileNameExtension = "pdf"
            streams = New String() {} : warnings = New Warning() {}
            Return Pdf(Pages())
        End Function

        ''' <summary>Prints the pages that Render lays out to the default printer, in the same lines.</summary>
        Friend Sub Print()
            Dim pages = Me.Pages(), n = 0
            Using doc As New PrintDocument With {.DocumentName = Name()}, font As New Drawing.Font("Helvetica", 9, Drawing.GraphicsUnit.World)
                AddHandler doc.PrintPage,
                    Sub(sender, e)
                        e.Graphics.PageUnit = Drawing.GraphicsUnit.Point
                        For i = 0 To pages(n).Count - 1
                            e.Graphics.DrawString(pages(n)(i), font, Drawing.Brushes.Black, 40, 33 + 11 * i)
                        Next
                        n += 1
                        e.HasMorePages = n < pages.Count
                    End Sub
                doc.Print()
            End Using
        End Sub

        ''' <summary>The report's pages of 66 lines: its name, then each row of each data source, field by field.</summary>
        Private Function Pages() As List(Of List(Of String))
            Dim lines As New List(Of String) From {Name(), ""}
            For Each source In DataSources
                Dim fields = ListBindingHelper.GetListItemProperties(source.Value)
                Dim n = 0
                For Each item In ListBindingHelper.GetList(source.Value)
                    n += 1
                    Dim line = source.Name & " " & n & " :"
                    For Each field As PropertyDescriptor In fields
                        Dim v = field.GetValue(item)
                        If Convert.ToString(v) = "" Then Continue For
                        Dim part = " " & field.Name & " = " & Convert.ToString(v) & " ;"
                        If line.Length + part.Length > 100 Then lines.Add(line) : line = "   "
                        line &= part
                    Next
                    lines.Add(line)
                Next
            Next
            Return Enumerable.Range(0, Math.Max(1, (lines.Count + 65) \ 66)).Select(Function(p) lines.Skip(p * 66).Take(66).ToList()).ToList()
        End Function

        ''' <summary>The report's name: RPA for Lornefen.RPA.rdlc.</summary>
        Private Function Name() As String
            Return IO.Path.GetFileNameWithoutExtension(If(If(ReportEmbeddedResource, ReportPath), "").Split("\"c, "/"c).Last()).Split("."c).Last()
        End Function

        ''' <summary>A plain PDF: the pages' lines in Helvetica 9 on A4.</summary>
        Private Shared Function Pdf(pages As List(Of List(Of String))) As Byte()
            Dim objs As New List(Of String) From {"<< /Type /Catalog /Pages 2 0 R >>",
                "<< /Type /Pages /Kids [" & String.Join(" ", pages.Select(Function(p, i) (4 + 2 * i) & " 0 R")) & "] /Count " & pages.Count & " >>",
                "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>"}
            For i = 0 To pages.Count - 1
                Dim text As New Text.StringBuilder("BT /F1 9 Tf 11 TL 40 800 Td")
                For Each l In pages(i)
                    text.Append(" (")
                    For Each ch In l
                        If ch = "("c OrElse ch = ")"c OrElse ch = "\"c Then
                            text.Append("\"c).Append(ch)
                        ElseIf AscW(ch) < 32 OrElse AscW(ch) > 255 Then
                            text.Append(If(ch = ChrW(&H2019), "'", "?"))
                        ElseIf AscW(ch) > 126 Then
                            text.Append("\" & Convert.ToString(AscW(ch), 8))
                        Else
                            text.Append(ch)
                        End If
                    Next
                    text.Append(") ' ")
                Next
                text.Append("ET")
                objs.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * i) & " 0 R >>")
                objs.Add("<< /Length " & text.Length & " >>" & vbLf & "stream" & vbLf & text.ToString() & vbLf & "endstream")
            Next
            Dim pdfText As New Text.StringBuilder("%PDF-1.4" & vbLf)
            Dim offsets As New List(Of Integer)
            For i = 0 To objs.Count - 1
                offsets.Add(pdfText.Length)
                pdfText.Append(i + 1).Append(" 0 obj" & vbLf).Append(objs(i)).Append(vbLf & "endobj" & vbLf)
            Next
            Dim xref = pdfText.Length
            pdfText.Append("xref" & vbLf & "0 " & (objs.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each o In offsets
                pdfText.Append(o.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            pdfText.Append("trailer" & vbLf & "<< /Size " & (objs.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            Return Text.Encoding.ASCII.GetBytes(pdfText.ToString())
        End Function
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        ''' <summary>The rows: a BindingSource, a DataTable or any list.</summary>
        Public Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ReportDataSourceCollection
        Inherits Collection(Of ReportDataSource)
    End Class

    Public Class Warning
    End Class

End Namespace
