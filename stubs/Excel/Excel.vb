' Stand-in for Microsoft Excel's automation interface (Microsoft.Office.Interop.Excel, and Excel itself behind
' CreateObject("Excel.Application")), which this machine lacks. Only the members Lornefen calls. Workbooks are
' read and written with ClosedXML; PrintOut prints the sheet's cells to the default printer through
' System.Drawing.Printing; a web query (QueryTables.Add("URL;...", destination) then Refresh) fetches the page
' and puts the cells of its tables into the sheet from the destination on; CopyPicture draws the cells into a
' picture that a chart can paste and export. Application.Run fails: there is no VBA here. At the end, namespace
' mshtml stands in for the "htmlfile" COM object (MSHTML), which FModDevise creates to clear the clipboard.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions
Imports ClosedXML.Excel

Namespace Microsoft.Office.Interop.Excel

    Public Enum XlDirection
        xlDown = -4121
        xlToLeft = -4159
        xlToRight = -4161
        xlUp = -4162
    End Enum

    Public Enum XlFixedFormatType
        xlTypePDF = 0
        xlTypeXPS = 1
    End Enum

    Public Enum XlFixedFormatQuality
        xlQualityStandard = 0
        xlQualityMinimum = 1
    End Enum

    Public Enum XlPictureAppearance
        xlScreen = 1
        xlPrinter = 2
    End Enum

    Public Enum XlCopyPictureFormat
        xlBitmap = 2
        xlPicture = -4147
    End Enum

    Public Enum XlFileFormat
        xlOpenXMLWorkbook = 51
        xlOpenXMLWorkbookMacroEnabled = 52
        xlWorkbookDefault = 51
    End Enum

    Public Enum XlPaperSize
        xlPaperA4 = 9
        xlPaperA5 = 11
    End Enum

    ''' <summary>The Excel program: its open workbooks and the active one.</summary>
    <ComVisible(True), ProgId("Excel.Application")>
    Public Class Application
        Public Property Visible As Boolean
        Public Property DisplayAlerts As Boolean = True
        Public Property Caption As String = "Microsoft Excel"
        Public ReadOnly Property Workbooks As Workbooks

        Public Sub New()
            Workbooks = New Workbooks(Me)
        End Sub

        Public ReadOnly Property Application As Application
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property ActiveWorkbook As Workbook
            Get
                Return Workbooks.Active
            End Get
        End Property

        Public ReadOnly Property Worksheets As Sheets
            Get
                Return ActiveWorkbook.Worksheets
            End Get
        End Property

        ''' <summary>Saves the workspace (the window layout), not the workbooks: there is none to keep here.</summary>
        Public Sub SaveWorkspace(Optional Filename As Object = Nothing)
        End Sub

        ''' <summary>Application.Save saves the workspace too.</summary>
        Public Sub Save(Optional Filename As Object = Nothing)
        End Sub

        ''' <summary>Runs a VBA macro: there is no VBA here, so it fails as Excel does for a macro it cannot find.</summary>
        Public Function Run(Optional Macro As Object = Nothing) As Object
            Throw New COMException("Impossible d'exécuter la macro '" & CStr(Macro) & "'.", &H800A03EC)
        End Function

        Public Sub Quit()
            Workbooks.Close()
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly list As New List(Of Workbook)
        Private made As Integer
        Friend Active As Workbook
        Public ReadOnly Property Application As Application

        Friend Sub New(app As Application)
            Application = app
        End Sub

        Default Public ReadOnly Property Item(Index As Object) As Workbook
            Get
                If TypeOf Index Is String Then
                    Dim wb = list.Find(Function(w) String.Equals(w.Name, CStr(Index), StringComparison.OrdinalIgnoreCase))
                    If wb IsNot Nothing Then Return wb
                ElseIf CInt(Index) >= 1 AndAlso CInt(Index) <= list.Count Then
                    Return list(CInt(Index) - 1)
                End If
                Throw New COMException("L'indice n'appartient pas à la sélection.", &H8002000B)
            End Get
        End Property

        ''' <summary>A new workbook with three sheets, Feuil1 to Feuil3, as Excel's default.</summary>
        Public Function Add(Optional Template As Object = Nothing) As Workbook
            made += 1
            Dim book As New XLWorkbook()
            For i = 1 To 3
                book.Worksheets.Add("Feuil" & i)
            Next
            Return Opened(New Workbook(Application, book, Nothing, "Classeur" & made))
        End Function

        Public Function Open(Filename As String, Optional UpdateLinks As Object = Nothing) As Workbook
            Dim path = LocalPath(Filename)
            Return Opened(New Workbook(Application, New XLWorkbook(path), path, IO.Path.GetFileName(path)))
        End Function

        Private Function Opened(wb As Workbook) As Workbook
            list.Add(wb)
            Active = wb
            Return wb
        End Function

        Friend Sub Remove(wb As Workbook)
            list.Remove(wb)
            If Active Is wb Then Active = If(list.Count > 0, list(list.Count - 1), Nothing)
        End Sub

        ''' <summary>Closes every workbook without saving.</summary>
        Public Sub Close()
            For Each wb In list.ToArray()
                wb.Close(False)
            Next
        End Sub
    End Class

    Public Interface _Workbook
        Sub Close(Optional SaveChanges As Object = Nothing, Optional Filename As Object = Nothing)
    End Interface

    Public Class Workbook
        Implements _Workbook
        Friend ReadOnly Book As XLWorkbook
        Private path As String
        Public ReadOnly Property Application As Application
        Public ReadOnly Property Name As String
        Public ReadOnly Property Worksheets As Sheets

        Friend Sub New(app As Application, book As XLWorkbook, path As String, name As String)
            Application = app
            Me.Book = book
            Me.path = path
            Me.Name = name
            Worksheets = New Sheets(Me)
        End Sub

        ''' <summary>Closes the workbook, saving it first when SaveChanges is True (to Filename if given).</summary>
        Public Sub Close(Optional SaveChanges As Object = Nothing, Optional Filename As Object = Nothing) Implements _Workbook.Close
            If SaveChanges IsNot Nothing AndAlso CBool(SaveChanges) Then
                If Filename IsNot Nothing Then path = LocalPath(CStr(Filename))
                Book.SaveAs(path)
            End If
            Application.Workbooks.Remove(Me)
            Book.Dispose()
        End Sub
    End Class

    Public Class Sheets
        Private ReadOnly wb As Workbook
        Private ReadOnly made As New Dictionary(Of IXLWorksheet, Worksheet)

        Friend Sub New(wb As Workbook)
            Me.wb = wb
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return wb.Book.Worksheets.Count
            End Get
        End Property

        ''' <summary>A sheet by its position (from 1) or its name.</summary>
        Default Public ReadOnly Property Item(Index As Object) As Worksheet
            Get
                Dim ws As IXLWorksheet = Nothing
                If TypeOf Index Is String Then
                    wb.Book.Worksheets.TryGetWorksheet(CStr(Index), ws)
                ElseIf CInt(Index) >= 1 AndAlso CInt(Index) <= Count Then
                    ws = wb.Book.Worksheet(CInt(Index))
                End If
                If ws Is Nothing Then Throw New COMException("L'indice n'appartient pas à la sélection.", &H8002000B)
                If Not made.ContainsKey(ws) Then made(ws) = New Worksheet(wb, ws)
                Return made(ws)
            End Get
        End Property
    End Class

    Public Class Worksheet
        Friend ReadOnly Sheet As IXLWorksheet
        Public ReadOnly Property Parent As Workbook
        Public ReadOnly Property QueryTables As QueryTables
        Public ReadOnly Property ChartObjects As ChartObjects

        Friend Sub New(wb As Workbook, ws As IXLWorksheet)
            Parent = wb
            Sheet = ws
            QueryTables = New QueryTables()
            ChartObjects = New ChartObjects()
        End Sub

        Public Property Name As String
            Get
                Return Sheet.Name
            End Get
            Set(value As String)
                Sheet.Name = value
            End Set
        End Property

        ''' <summary>A cell or block by its address ("A5", "$A$1", "A1:I17").</summary>
        Public ReadOnly Property Range(Cell1 As Object) As Range
            Get
                Return New Range(Me, Sheet.Range(CStr(Cell1).Replace("$", "")))
            End Get
        End Property

        Public Sub [Select](Optional Replace As Object = Nothing)
            Sheet.SetTabActive()
        End Sub

        Public Sub ResetAllPageBreaks()
        End Sub

        ''' <summary>The cells from A1 to the last one used.</summary>
        Private Function Used() As IXLRange
            Dim lastRow = Sheet.LastRowUsed(), lastCol = Sheet.LastColumnUsed()
            Return Sheet.Range(1, 1, If(lastRow Is Nothing, 1, lastRow.RowNumber()), If(lastCol Is Nothing, 1, lastCol.ColumnNumber()))
        End Function

        ''' <summary>Prints the sheet's used cells to the default printer, Copies times (once by default).</summary>
        Public Sub PrintOut(Optional From As Object = Nothing, Optional [To] As Object = Nothing, Optional Copies As Object = Nothing)
            Dim rng = Used()
            For copy = 1 To If(Copies Is Nothing, 1, CInt(Copies))
                Using doc As New PrintDocument()
                    doc.DocumentName = Parent.Name & " - " & Name
                    Dim nextRow = rng.FirstRow().RowNumber()
                    AddHandler doc.PrintPage,
                        Sub(sender, e)
                            Dim g = e.Graphics, m = e.MarginBounds
                            Dim k = Math.Min(1.0F, m.Width * 0.72F / CSng(Painter.Width(rng)))
                            g.PageUnit = GraphicsUnit.Point
                            g.ScaleTransform(k, k)
                            nextRow = Painter.Paint(g, rng, nextRow, m.Left * 0.72F / k, m.Top * 0.72F / k, m.Bottom * 0.72F / k, False)
                            e.HasMorePages = nextRow <= rng.LastRow().RowNumber()
                        End Sub
                    doc.Print()
                End Using
            Next
        End Sub

        ''' <summary>Writes the sheet's used cells to a PDF file (one page holding their picture).</summary>
        Public Sub ExportAsFixedFormat(Type As XlFixedFormatType, Optional Filename As Object = Nothing, Optional Quality As Object = Nothing,
                                       Optional IncludeDocProperties As Object = Nothing, Optional IgnorePrintAreas As Object = Nothing,
                                       Optional From As Object = Nothing, Optional [To] As Object = Nothing, Optional OpenAfterPublish As Object = Nothing)
            Using bmp = Painter.Picture(Used(), False), jpg As New IO.MemoryStream()
                bmp.Save(jpg, ImageFormat.Jpeg)
                Dim w = bmp.Width * 0.75, h = bmp.Height * 0.75, inv = Globalization.CultureInfo.InvariantCulture
                Dim draw = String.Format(inv, "q {0:0.##} 0 0 {1:0.##} 0 0 cm /Im0 Do Q", w, h)
                Dim objs = {"<< /Type /Catalog /Pages 2 0 R >>",
                            "<< /Type /Pages /Kids [3 0 R] /Count 1 >>",
                            String.Format(inv, "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 {0:0.##} {1:0.##}] /Resources << /XObject << /Im0 4 0 R >> >> /Contents 5 0 R >>", w, h),
                            String.Format("<< /Type /XObject /Subtype /Image /Width {0} /Height {1} /ColorSpace /DeviceRGB /BitsPerComponent 8 /Filter /DCTDecode /Length {2} >>", bmp.Width, bmp.Height, jpg.Length),
                            "<< /Length " & draw.Length & " >>"}
                Dim streams = {Nothing, Nothing, Nothing, jpg.ToArray(), System.Text.Encoding.ASCII.GetBytes(draw)}
                Using f As New IO.FileStream(LocalPath(CStr(Filename)), IO.FileMode.Create)
                    Dim put = Sub(s As String) f.Write(System.Text.Encoding.ASCII.GetBytes(s), 0, s.Length)
                    Dim offsets As New List(Of Long)
                    put("%PDF-1.4" & vbLf)
                    For i = 0 To objs.Length - 1
                        offsets.Add(f.Position)
                        put((i + 1) & " 0 obj" & vbLf & objs(i) & vbLf)
                        If streams(i) IsNot Nothing Then
                            put("stream" & vbLf) : f.Write(streams(i), 0, streams(i).Length) : put(vbLf & "endstream" & vbLf)
                        End If
                        put("endobj" & vbLf)
                    Next
                    Dim xref = f.Position
                    put("xref" & vbLf & "0 " & (objs.Length + 1) & vbLf & "0000000000 65535 f " & vbLf)
                    For Each o In offsets
                        put(o.ToString("0000000000") & " 00000 n " & vbLf)
                    Next
                    put("trailer" & vbLf & "<< /Size " & (objs.Length + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
                End Using
            End Using
        End Sub
    End Class

    Public Class Range
        Friend ReadOnly Ws As Worksheet
        Friend ReadOnly Rng As IXLRange
        Private ReadOnly byRows As Boolean

        Friend Sub New(ws As Worksheet, rng As IXLRange, Optional byRows As Boolean = False)
            Me.Ws = ws
            Me.Rng = rng
            Me.byRows = byRows
        End Sub

        ''' <summary>The first cell's value: Nothing when empty, else its text, number, date or boolean.</summary>
        Public Property Value As Object
            Get
                Dim v = Rng.FirstCell().Value
                Select Case v.Type
                    Case XLDataType.Blank : Return Nothing
                    Case XLDataType.Number : Return v.GetNumber()
                    Case XLDataType.Boolean : Return v.GetBoolean()
                    Case XLDataType.DateTime : Return v.GetDateTime()
                    Case XLDataType.TimeSpan : Return v.GetTimeSpan().TotalDays
                    Case Else : Return v.ToString()
                End Select
            End Get
            Set(value As Object)
                Rng.Value = XLCellValue.FromObject(If(TypeOf value Is DBNull, Nothing, value))
            End Set
        End Property

        ''' <summary>The first cell as it is shown.</summary>
        Public ReadOnly Property Text As Object
            Get
                Return Rng.FirstCell().GetFormattedString()
            End Get
        End Property

        Public ReadOnly Property Row As Integer
            Get
                Return Rng.RangeAddress.FirstAddress.RowNumber
            End Get
        End Property

        Public ReadOnly Property Column As Integer
            Get
                Return Rng.RangeAddress.FirstAddress.ColumnNumber
            End Get
        End Property

        Public ReadOnly Property Rows As Range
            Get
                Return New Range(Ws, Rng, True)
            End Get
        End Property

        ''' <summary>The number of cells, or of rows for Rows.</summary>
        Public ReadOnly Property Count As Integer
            Get
                Return If(byRows, Rng.RowCount(), Rng.RowCount() * Rng.ColumnCount())
            End Get
        End Property

        Public Sub [Select]()
        End Sub

        ''' <summary>Ctrl+arrow: the last filled cell of the block that Direction runs through, or the next filled cell after a gap.</summary>
        Public ReadOnly Property [End](Direction As XlDirection) As Range
            Get
                Dim dr = If(Direction = XlDirection.xlDown, 1, If(Direction = XlDirection.xlUp, -1, 0))
                Dim dc = If(Direction = XlDirection.xlToRight, 1, If(Direction = XlDirection.xlToLeft, -1, 0))
                Dim r = Row, c = Column
                Dim inside = Function(rr As Integer, cc As Integer) rr >= 1 AndAlso cc >= 1 AndAlso rr <= XLHelper.MaxRowNumber AndAlso cc <= XLHelper.MaxColumnNumber
                Dim filled = Function(rr As Integer, cc As Integer) inside(rr, cc) AndAlso Not Ws.Sheet.Cell(rr, cc).IsEmpty()
                If filled(r, c) AndAlso filled(r + dr, c + dc) Then
                    Do While filled(r + dr, c + dc)
                        r += dr : c += dc
                    Loop
                Else
                    Do
                        r += dr : c += dc
                    Loop While inside(r + dr, c + dc) AndAlso Not filled(r, c)
                    If Not inside(r, c) Then r -= dr : c -= dc
                End If
                Return New Range(Ws, Ws.Sheet.Range(r, c, r, c))
            End Get
        End Property

        Public ReadOnly Property Left As Double
            Get
                Return Enumerable.Range(1, Column - 1).Sum(Function(c) Painter.ColWidth(Ws.Sheet, c))
            End Get
        End Property

        Public ReadOnly Property Width As Double
            Get
                Return Painter.Width(Rng)
            End Get
        End Property

        Public ReadOnly Property Height As Double
            Get
                Return Painter.Height(Rng)
            End Get
        End Property

        ''' <summary>Puts a picture of the cells on the clipboard (kept in this process), for Chart.Paste.</summary>
        Public Function CopyPicture(Optional Appearance As XlPictureAppearance = XlPictureAppearance.xlScreen,
                                    Optional Format As XlCopyPictureFormat = XlCopyPictureFormat.xlPicture) As Object
            Painter.Clipboard = Painter.Picture(Rng, Appearance = XlPictureAppearance.xlScreen)
            Return True
        End Function
    End Class

    Public Class QueryTables
        Public Function Add(Connection As Object, Destination As Range, Optional Sql As Object = Nothing) As QueryTable
            Return New QueryTable(CStr(Connection), Destination)
        End Function
    End Class

    ''' <summary>A web query: Refresh fetches the page and puts the cells of its tables into the sheet.</summary>
    Public Class QueryTable
        Private ReadOnly connection As String
        Private ReadOnly destination As Range
        Public Property Name As String
        Public Property FieldNames As Boolean = True
        Public Property RowNumbers As Boolean
        Public Property FillAdjacentFormulas As Boolean
        Public Property PreserveFormatting As Boolean = True
        Public Property RefreshOnFileOpen As Boolean
        Public Property BackgroundQuery As Boolean = True
        Public Property SavePassword As Boolean
        Public Property SaveData As Boolean = True
        Public Property AdjustColumnWidth As Boolean = True
        Public Property RefreshPeriod As Integer
        Public Property WebPreFormattedTextToColumns As Boolean = True
        Public Property WebConsecutiveDelimitersAsOne As Boolean = True
        Public Property WebSingleBlockTextImport As Boolean
        Public Property WebDisableDateRecognition As Boolean
        Public Property WebDisableRedirections As Boolean

        Friend Sub New(connection As String, destination As Range)
            Me.connection = connection
            Me.destination = destination
        End Sub

        ''' <summary>Fetches the page (HTTP GET) and writes each table row's cells, one sheet row each, from the destination on. Waits for the page.</summary>
        Public Function Refresh(Optional BackgroundQuery As Object = Nothing) As Boolean
            Dim url = If(connection.StartsWith("URL;", StringComparison.OrdinalIgnoreCase), connection.Substring(4), connection)
            Dim html As String
            Using web As New Net.WebClient()
                web.Encoding = System.Text.Encoding.UTF8
                html = web.DownloadString(url)
            End Using
            Dim ws = destination.Ws.Sheet, r = destination.Row
            Const opts = RegexOptions.IgnoreCase Or RegexOptions.Singleline
            For Each tr As Match In Regex.Matches(html, "<tr\b.*?</tr>", opts)
                Dim c = destination.Column
                For Each td As Match In Regex.Matches(tr.Value, "<t[dh]\b[^>]*>(.*?)</t[dh]>", opts)
                    Dim cell = Regex.Replace(Regex.Replace(td.Groups(1).Value, "<[^>]*>", " "), "\s+", " ")
                    ws.Cell(r, c).Value = Net.WebUtility.HtmlDecode(cell).Trim()
                    c += 1
                Next
                r += 1
            Next
            Return True
        End Function
    End Class

    Public Class ChartObjects
        Public Function Add(Left As Double, Top As Double, Width As Double, Height As Double) As ChartObject
            Return New ChartObject With {.Left = Left, .Top = Top, .Width = Width, .Height = Height}
        End Function
    End Class

    Public Class ChartObject
        Public Property Left As Double
        Public Property Top As Double
        Public Property Width As Double
        Public Property Height As Double
        Public ReadOnly Property Chart As Chart

        Public Sub New()
            Chart = New Chart(Me)
        End Sub

        Public Sub Delete()
        End Sub
    End Class

    Public Class Chart
        Public ReadOnly Property Parent As ChartObject
        Public ReadOnly Property Pictures As New Pictures()

        Friend Sub New(parent As ChartObject)
            Me.Parent = parent
        End Sub

        ''' <summary>Pastes the clipboard's picture into the chart.</summary>
        Public Sub Paste(Optional Type As Object = Nothing)
            Pictures.Items.Add(Painter.Clipboard)
        End Sub

        ''' <summary>Writes the chart (the size of its ChartObject, with the pictures pasted in it) to an image file.</summary>
        Public Function Export(FileName As String, Optional FilterName As Object = Nothing, Optional Interactive As Object = Nothing) As Boolean
            Dim format = ImageFormat.Jpeg
            Select Case LCase(CStr(If(FilterName, "")))
                Case "png" : format = ImageFormat.Png
                Case "gif" : format = ImageFormat.Gif
                Case "bmp" : format = ImageFormat.Bmp
            End Select
            Using bmp As New Bitmap(Math.Max(1, CInt(Parent.Width * 4 / 3)), Math.Max(1, CInt(Parent.Height * 4 / 3)))
                Using g = Graphics.FromImage(bmp)
                    g.Clear(Color.White)
                    For Each p In Pictures.Items
                        If p IsNot Nothing Then g.DrawImageUnscaled(p, 0, 0)
                    Next
                End Using
                bmp.Save(LocalPath(FileName), format)
            End Using
            Return True
        End Function
    End Class

    Public Class Pictures
        Friend ReadOnly Items As New List(Of Bitmap)

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property
    End Class

    ''' <summary>Draws cells: column widths and row heights as Excel shows them (in points), each cell's text as shown.</summary>
    Friend Module Painter
        ''' <summary>The clipboard's picture (CopyPicture puts it, Chart.Paste takes it).</summary>
        Friend Clipboard As Bitmap

        Function ColWidth(ws As IXLWorksheet, c As Integer) As Single
            Return CSng((ws.Column(c).Width * 7 + 5) * 0.75)
        End Function

        Function Lines(cell As IXLCell) As String()
            Return cell.GetFormattedString().Replace(vbCrLf, vbLf).Replace(vbLf & vbCr, vbLf).Replace(vbCr, vbLf).Split(ChrW(10))
        End Function

        Function RowHeight(rng As IXLRange, r As Integer) As Single
            Dim ws = rng.Worksheet, h = CSng(ws.Row(r).Height)
            For c = rng.FirstColumn().ColumnNumber() To rng.LastColumn().ColumnNumber()
                Dim cell = ws.Cell(r, c)
                h = Math.Max(h, CSng(Lines(cell).Length * cell.Style.Font.FontSize * 1.3 + 2))
            Next
            Return h
        End Function

        Function Width(rng As IXLRange) As Single
            Return Enumerable.Range(rng.FirstColumn().ColumnNumber(), rng.ColumnCount()).Sum(Function(c) ColWidth(rng.Worksheet, c))
        End Function

        Function Height(rng As IXLRange) As Single
            Return Enumerable.Range(rng.FirstRow().RowNumber(), rng.RowCount()).Sum(Function(r) RowHeight(rng, r))
        End Function

        ''' <summary>Draws the rows of rng from firstRow on, at (x0, y0) in points (the unit g is scaled to), until bottom; returns the first row not drawn.</summary>
        Function Paint(g As Graphics, rng As IXLRange, firstRow As Integer, x0 As Single, y0 As Single, bottom As Single, grid As Boolean) As Integer
            Dim ws = rng.Worksheet, y = y0, r = firstRow, c1 = rng.FirstColumn().ColumnNumber(), c2 = rng.LastColumn().ColumnNumber()
            Do While r <= rng.LastRow().RowNumber()
                Dim h = RowHeight(rng, r)
                If y + h > bottom AndAlso r > firstRow Then Exit Do
                Dim x = x0
                For c = c1 To c2
                    Dim cell = ws.Cell(r, c), w = ColWidth(ws, c), f = cell.Style.Font
                    If grid Then g.DrawRectangle(Pens.LightGray, x, y, w, h)
                    If Not cell.IsEmpty() Then
                        ' Text runs on over the empty cells to its right; a number stands at the right of its own cell.
                        Dim room = w, n = c + 1
                        Do While n <= c2 AndAlso cell.DataType <> XLDataType.Number AndAlso ws.Cell(r, n).IsEmpty()
                            room += ColWidth(ws, n) : n += 1
                        Loop
                        Using font As New Font(f.FontName, CSng(f.FontSize), If(f.Bold, FontStyle.Bold, FontStyle.Regular), GraphicsUnit.World),
                              format As New StringFormat(StringFormatFlags.NoWrap Or StringFormatFlags.NoClip)
                            If cell.DataType = XLDataType.Number Then format.Alignment = StringAlignment.Far
                            Dim lh = CSng(f.FontSize * 1.3), i = 0
                            For Each line In Lines(cell)
                                ' Cut to the room by hand: clipping draws nothing on Mono's printer pages.
                                Do While line.Length > 0 AndAlso g.MeasureString(line, font).Width > room - 2
                                    line = line.Remove(line.Length - 1)
                                Loop
                                g.DrawString(line, font, Brushes.Black, New RectangleF(x + 2, y + 1 + i * lh, room - 2, lh), format)
                                i += 1
                            Next
                        End Using
                    End If
                    x += w
                Next
                y += h
                r += 1
            Loop
            Return r
        End Function

        ''' <summary>A picture of the cells at screen resolution (96 dots an inch).</summary>
        Function Picture(rng As IXLRange, grid As Boolean) As Bitmap
            Dim bmp As New Bitmap(Math.Max(1, CInt(Width(rng) * 4 / 3)), Math.Max(1, CInt(Height(rng) * 4 / 3)))
            bmp.SetResolution(96, 96)
            Using g = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                g.ScaleTransform(4 / 3.0F, 4 / 3.0F)
                Paint(g, rng, rng.FirstRow().RowNumber(), 0, 0, Single.MaxValue, grid)
            End Using
            Return bmp
        End Function

        ''' <summary>Excel takes Windows paths: their backslashes become this system's separator.</summary>
        Function LocalPath(p As String) As String
            Return p.Replace("\"c, IO.Path.DirectorySeparatorChar)
        End Function
    End Module

End Namespace

Namespace mshtml

    ''' <summary>
    ''' Stand-in for the "htmlfile" COM object (MSHTML) that the rates picture job (FModDevise.impCJ) creates only to
    ''' clear the clipboard's text before Excel copies its picture: the clipboard here is this process's own.
    ''' </summary>
    <ComVisible(True), ProgId("htmlfile")>
    Public Class HTMLDocument
        Public ReadOnly Property parentWindow As New HTMLWindow()
    End Class

    Public Class HTMLWindow
        Public ReadOnly Property clipboardData As New DataTransfer()
    End Class

    Public Class DataTransfer
        ''' <summary>Clears the clipboard's data of that format; Excel's picture is no text, so it stays.</summary>
        Public Function clearData(Optional format As Object = Nothing) As Boolean
            Return True
        End Function
    End Class

End Namespace
