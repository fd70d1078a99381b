' Stand-in for the Microsoft ReportViewer control (Microsoft.Reporting.WinForms: ReportViewer,
' LocalReport, ReportDataSource, ReportParameter, ...), which no package serves here. It reads no
' .rdlc layout: it shows what the report was given - the report parameters as text and each report
' data source's rows in a grid - and prints or renders those same lines as plain text pages.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text.RegularExpressions

Namespace Microsoft.Reporting.WinForms

    Public Enum PageCountMode
        Estimate
        Actual
    End Enum

    Public Class Warning
    End Class

    Public Class RenderingCompleteEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Function CreateStreamCallback(name As String, extension As String, encoding As Text.Encoding, mimeType As String, willSeek As Boolean) As Stream

    Public Class RenderingExtension
        Public ReadOnly Property Name As String

        Friend Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        ''' <summary>The rows: a BindingSource, DataTable or any list the report reads.</summary>
        Public Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ReportParameter
        Friend ReadOnly Name As String
        Friend ReadOnly Value As String

        Public Sub New(name As String, value As String, visible As Boolean)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ReportParameterInfo
        Public ReadOnly Property Name As String
        Public ReadOnly Property Values As IList(Of String)

        Friend Sub New(name As String, value As String)
            Me.Name = name
            Me.Values = New List(Of String) From {value}
        End Sub
    End Class

    Public Class ReportParameterInfoCollection
        Inherits ReadOnlyCollection(Of ReportParameterInfo)

        Friend Sub New(list As IList(Of ReportParameterInfo))
            MyBase.New(list)
        End Sub

        ''' <summary>The parameter of that name (case-insensitive), or Nothing.</summary>
        Default Public Overloads ReadOnly Property Item(name As String) As ReportParameterInfo
            Get
                Return Me.FirstOrDefault(Function(p) String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Class LocalReport
        Public Property ReportEmbeddedResource As String
        Public Property ReportPath As String
        Public Property EnableExternalImages As Boolean
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
        Friend ReadOnly Parameters As New List(Of ReportParameter)

        ''' <summary>Sets a parameter; a later value for the same name replaces the earlier one.</summary>
        Public Sub SetParameters(parameter As ReportParameter)
            Parameters.RemoveAll(Function(p) String.Equals(p.Name, parameter.Name, StringComparison.OrdinalIgnoreCase))
            Parameters.Add(parameter)
        End Sub

        ''' <summary>The parameters set so far, each with the one value it was given.</summary>
        Public Function GetParameters() As ReportParameterInfoCollection
            Return New ReportParameterInfoCollection(Parameters.Select(Function(p) New ReportParameterInfo(p.Name, p.Value)).ToList())
        End Function

        ''' <summary>The outputs this stand-in renders: page images and PDF.</summary>
        Public Function ListRenderingExtensions() As RenderingExtension()
            Return {New RenderingExtension("Image"), New RenderingExtension("PDF")}
        End Function

        ''' <summary>
        ''' Renders the report's lines as pages: for "PDF" one PDF document, for "Image" one stream per
        ''' page image, each stream from createStream. The page size and margins come from deviceInfo
        ''' (PageWidth, PageHeight, Margin*; inches), the picture format from its OutputFormat (PNG, BMP,
        ''' JPEG, GIF or TIFF; PNG when none is given).
        ''' </summary>
        Public Sub Render(format As String, deviceInfo As String, createStream As CreateStreamCallback, ByRef warnings As Warning())
            Dim pdf As Boolean = String.Equals(format, "PDF", StringComparison.OrdinalIgnoreCase)
            If Not pdf AndAlso Not String.Equals(format, "Image", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException("The report stand-in renders only the Image and PDF formats, not " & format & ".")
            End If
            Dim info As String = If(deviceInfo, "")
            Dim inch As Func(Of String, Double, Single) =
                Function(tag, dflt)
                    Dim m As Match = Regex.Match(info, "<" & tag & ">\s*([\d.]+)\s*in\s*<", RegexOptions.IgnoreCase)
                    Return CSng(If(m.Success, Double.Parse(m.Groups(1).Value, Globalization.CultureInfo.InvariantCulture), dflt))
                End Function
            ' The page and the area within its margins, in inches.
            Dim size As New SizeF(inch("PageWidth", 8.5), inch("PageHeight", 11))
            Dim area As New RectangleF(inch("MarginLeft", 0.25), inch("MarginTop", 0.25), 0, 0)
            area.Width = size.Width - area.Left - inch("MarginRight", 0.25)
            area.Height = size.Height - area.Top - inch("MarginBottom", 0.25)
            Dim lines As List(Of String) = ReportLines()
            warnings = New Warning() {}
            If pdf Then
                WritePdf(createStream(If(ReportEmbeddedResource, "report"), "pdf", Nothing, "application/pdf", False), size, area, lines)
                Return
            End If

            Dim outFormat As String = Regex.Match(info, "<OutputFormat>\s*(\w+)\s*<", RegexOptions.IgnoreCase).Groups(1).Value.ToUpperInvariant()
            Dim formats As New Dictionary(Of String, ImageFormat) From {{"", ImageFormat.Png}, {"PNG", ImageFormat.Png}, {"BMP", ImageFormat.Bmp},
                {"JPEG", ImageFormat.Jpeg}, {"GIF", ImageFormat.Gif}, {"TIFF", ImageFormat.Tiff}}
            If Not formats.ContainsKey(outFormat) Then
                Throw New NotSupportedException("The report stand-in cannot write " & outFormat & " pages here; ask for PNG, BMP, JPEG, GIF or TIFF.")
            End If
            Dim margins As Rectangle = Rectangle.Round(New RectangleF(area.X * 96, area.Y * 96, area.Width * 96, area.Height * 96))
            Dim index As Integer = 0
            Dim page As Integer = 0
            Do
                page += 1
                Using bmp As New Bitmap(CInt(size.Width * 96), CInt(size.Height * 96))
                    Using g As Graphics = Graphics.FromImage(bmp)
                        g.Clear(Color.White)
                        DrawLines(g, margins, lines, index)
                    End Using
                    Dim ext As String = If(outFormat = "", "png", outFormat.ToLowerInvariant())
                    bmp.Save(createStream("page" & page, ext, Nothing, "image/" & ext, False), formats(outFormat))
                End Using
            Loop While index < lines.Count
        End Sub

        ''' <summary>
        ''' Writes the lines as a PDF document (PDFsharp) with pages of the given size (inches), each
        ''' filled within area as DrawLines fills a printed page: one monospace line under the other.
        ''' </summary>
        Private Shared Sub WritePdf(stream As Stream, size As SizeF, area As RectangleF, lines As List(Of String))
            If PdfSharp.Fonts.GlobalFontSettings.FontResolver Is Nothing Then PdfSharp.Fonts.GlobalFontSettings.FontResolver = New MonospaceFontResolver()
            Using doc As New PdfSharp.Pdf.PdfDocument()
                Dim font As New PdfSharp.Drawing.XFont("monospace", 8)
                Dim h As Double = font.GetHeight()
                Dim bounds As New PdfSharp.Drawing.XRect(area.X * 72, area.Y * 72, area.Width * 72, area.Height * 72)
                Dim index As Integer = 0
                Do
                    Dim page As PdfSharp.Pdf.PdfPage = doc.AddPage()
                    page.Width = PdfSharp.Drawing.XUnit.FromInch(size.Width)
                    page.Height = PdfSharp.Drawing.XUnit.FromInch(size.Height)
                    Using g As PdfSharp.Drawing.XGraphics = PdfSharp.Drawing.XGraphics.FromPdfPage(page)
                        g.IntersectClip(bounds)
                        Dim columns As Integer = CInt(Math.Floor(bounds.Width / g.MeasureString("0", font).Width))
                        Dim y As Double = bounds.Top
                        Do While index < lines.Count AndAlso (y + h <= bounds.Bottom OrElse y = bounds.Top)
                            WrapLine(lines, index, columns)
                            g.DrawString(lines(index), font, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(bounds.Left, y, bounds.Width, h), PdfSharp.Drawing.XStringFormats.TopLeft)
                            y += h
                            index += 1
                        Loop
                    End Using
                Loop While index < lines.Count
                doc.Save(stream, False)
            End Using
        End Sub

        ''' <summary>The report as text: its name, its parameters, then each data source's rows.</summary>
        Friend Function ReportLines() As List(Of String)
            Dim lines As New List(Of String)(ParameterLines())
            For Each ds As ReportDataSource In DataSources
                lines.Add("")
                lines.Add("[" & ds.Name & "]")
                If ds.Value Is Nothing Then Continue For
                Dim items As List(Of Object) = CType(ListBindingHelper.GetList(ds.Value), IEnumerable).Cast(Of Object)().ToList()
                ' The columns with a value in some row (all of them when there is no row), so that a
                ' page's width holds what the rows say.
                Dim props As List(Of PropertyDescriptor) = ListBindingHelper.GetListItemProperties(ds.Value).Cast(Of PropertyDescriptor)().
                    Where(Function(p) items.Count = 0 OrElse items.Any(Function(item) Convert.ToString(p.GetValue(item)) <> "")).ToList()
                Dim rows As New List(Of String())
                rows.Add(props.Select(Function(p) p.Name).ToArray())
                For Each item As Object In items
                    rows.Add(props.Select(Function(p) Convert.ToString(p.GetValue(item)).Replace(vbCr, " ").Replace(vbLf, " ")).ToArray())
                Next
                ' Each value whole: a line wider than the page goes on over the next lines (WrapLine).
                Dim widths = Enumerable.Range(0, props.Count).Select(Function(c) rows.Max(Function(r) r(c).Length)).ToArray()
                For Each r As String() In rows
                    lines.Add(String.Join(" | ", r.Select(Function(v, c) v.PadRight(widths(c)))))
                Next
            Next
            Return lines
        End Function

        Friend Function ParameterLines() As List(Of String)
            Dim lines As New List(Of String)
            lines.Add("Report: " & If(ReportEmbeddedResource, ReportPath))
            For Each p As ReportParameter In Parameters
                lines.Add(p.Name & ": " & p.Value)
            Next
            Return lines
        End Function

        ''' <summary>
        ''' Draws lines from index on within bounds; index ends at the first line not drawn. A line wider
        ''' than bounds goes on over the next lines (WrapLine). Each line is drawn from a point within a
        ''' clip of bounds: on a printer's page Mono draws no text given a layout rectangle.
        ''' </summary>
        Friend Shared Sub DrawLines(g As Graphics, bounds As Rectangle, lines As List(Of String), ByRef index As Integer)
            Using f As New Font("DejaVu Sans Mono", 8)
                Dim y As Single = bounds.Top
                ' Lines and columns as the text is drawn (on a printer's page Mono draws it larger than GetHeight says).
                Dim text As SizeF = g.MeasureString(New String("0"c, 100), f)
                Dim h As Single = text.Height
                Dim columns As Integer = CInt(Math.Floor(bounds.Width * 100 / text.Width))
                g.SetClip(bounds)
                Do While index < lines.Count
                    WrapLine(lines, index, columns)
                    ' Each line as high as it is drawn (Mono draws a line that needs another font, as Persian does, lower
                    ' and taller), and lowered by what its glyphs reach above its top (a bar, |), so no line touches the next.
                    ' A left-to-right mark first and before each column separator keeps the columns left to right, in the
                    ' heading's order, where a value is Persian (else a line starting with it is drawn right to left, and a
                    ' number after it joins it).
                    Dim line As String = ChrW(&H200E) & lines(index).Replace(" | ", ChrW(&H200E) & " | ")
                    Dim drawn As Single = g.MeasureString(line, f).Height
                    Dim lineHeight As Single = Math.Max(h, drawn)
                    If y + lineHeight > bounds.Bottom AndAlso y > bounds.Top Then Exit Do
                    g.DrawString(line, f, Brushes.Black, bounds.Left, y + drawn - g.MeasureString(line, f, PointF.Empty, StringFormat.GenericTypographic).Height)
                    y += lineHeight
                    index += 1
                Loop
                g.ResetClip()
            End Using
        End Sub

        ''' <summary>
        ''' Fits lines(index) into a page's width of columns characters: a longer line is cut before the
        ''' last column separator that fits (else at a space, else after columns characters), and the
        ''' rest, indented, is put in as the next line, so every value of the line is on the page.
        ''' </summary>
        Friend Shared Sub WrapLine(lines As List(Of String), index As Integer, columns As Integer)
            ' Measured with its trailing blanks: a heading and its rows, padded to the same column widths, wrap alike.
            Dim line As String = lines(index)
            columns = Math.Max(columns, 8)
            If line.Length <= columns Then Return
            Dim cut As Integer = line.LastIndexOf(" | ", Math.Min(columns + 2, line.Length - 1), StringComparison.Ordinal)
            Dim gap As Integer = 3
            If cut <= 0 Then
                ' One value wider than the page: cut at its last space that fits, else after columns characters.
                cut = line.LastIndexOf(" "c, columns)
                gap = 1
                If cut <= 2 Then cut = columns : gap = 0
            End If
            lines(index) = line.Substring(0, cut)
            lines.Insert(index + 1, "  " & line.Substring(cut + gap))
        End Sub
    End Class

    ''' <summary>
    ''' PDFsharp finds no font by itself under Mono on Linux: every typeface a PDF page asks for is the
    ''' system's DejaVu Sans Mono (Debian's fonts-dejavu-core), the monospace font of the printed pages.
    ''' </summary>
    Friend Class MonospaceFontResolver
        Implements PdfSharp.Fonts.IFontResolver

        Public Function ResolveTypeface(familyName As String, bold As Boolean, italic As Boolean) As PdfSharp.Fonts.FontResolverInfo Implements PdfSharp.Fonts.IFontResolver.ResolveTypeface
            Return New PdfSharp.Fonts.FontResolverInfo("DejaVuSansMono")
        End Function

        Public Function GetFont(faceName As String) As Byte() Implements PdfSharp.Fonts.IFontResolver.GetFont
            Dim file As String = Directory.GetFiles("/usr/share/fonts", faceName & ".ttf", SearchOption.AllDirectories).FirstOrDefault()
            If file Is Nothing Then Throw New FileNotFoundException("The PDF pages need the font " & faceName & ".ttf (Debian's fonts-dejavu-core).")
            Return IO.File.ReadAllBytes(file)
        End Function
    End Class

    ''' <summary>
    ''' The viewer: a toolbar (Print, Export) while ShowToolBar is on; after RefreshReport it shows the
    ''' report's name and parameters in a text box and each data source (name, then its rows in a grid).
    ''' </summary>
    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport()
        Public Property ShowBackButton As Boolean = True
        Public Property ShowFindControls As Boolean = True
        Public Property ShowStopButton As Boolean = True
        Public Property PageCountMode As PageCountMode = PageCountMode.Estimate
        Private _printerSettings As PrinterSettings
        Private _pageSettings As PageSettings
        Private ReadOnly _toolBar As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
        Private _showToolBar As Boolean = True
        Private _report As Control

        Public Event RenderingComplete(sender As Object, e As RenderingCompleteEventArgs)

        Public Sub New()
            Dim export As New ToolStripDropDownButton("Export") With {.Name = "ExportButton"}
            For Each ext As RenderingExtension In LocalReport.ListRenderingExtensions()
                export.DropDownItems.Add(New ToolStripMenuItem(ext.Name, Nothing, Sub() ExportDialog(ext)) With {.Name = "Export" & ext.Name})
            Next
            _toolBar.Items.Add(New ToolStripButton("Print", Nothing, Sub() PrintDialog()) With {.Name = "PrintButton"})
            _toolBar.Items.Add(export)
            Controls.Add(_toolBar)
        End Sub

        ''' <summary>Shows or hides the toolbar (Print, Export); on by default, as in the real viewer.</summary>
        Public Property ShowToolBar As Boolean
            Get
                Return _showToolBar
            End Get
            Set(value As Boolean)
                _showToolBar = value
                _toolBar.Visible = value
            End Set
        End Property

        Public Property PrinterSettings As PrinterSettings
            Get
                If _printerSettings Is Nothing Then _printerSettings = New PrinterSettings()
                Return _printerSettings
            End Get
            Set(value As PrinterSettings)
                _printerSettings = value
            End Set
        End Property

        Public Sub SetPageSettings(pageSettings As PageSettings)
            _pageSettings = pageSettings
        End Sub

        Public Sub ResetPageSettings()
            _pageSettings = Nothing
        End Sub

        ''' <summary>
        ''' Shows the report's parameters and data sources as they are now. Like the real viewer, it
        ''' raises RenderingComplete once the report is ready: after this call returns while the viewer
        ''' has a window, at once while it has none (a report set up on a form that is not shown).
        ''' </summary>
        Public Sub RefreshReport()
            SuspendLayout()
            If _report IsNot Nothing Then _report.Dispose()
            Dim table As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 1}
            table.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
            Dim paramLines As List(Of String) = LocalReport.ParameterLines()
            Dim paramBox As New TextBox With {.Multiline = True, .ReadOnly = True, .TabStop = False, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Fill,
                .Text = String.Join(vbCrLf, paramLines)}
            table.RowStyles.Add(New RowStyle(SizeType.Absolute, Math.Min(paramLines.Count, 8) * (Font.Height + 4) + 12))
            table.Controls.Add(paramBox)
            For Each ds As ReportDataSource In LocalReport.DataSources
                table.RowStyles.Add(New RowStyle(SizeType.AutoSize))
                table.Controls.Add(New Label With {.Text = ds.Name, .AutoSize = True})
                table.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F / LocalReport.DataSources.Count))
                table.Controls.Add(New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                    .AllowUserToDeleteRows = False, .DataSource = ds.Value})
            Next
            table.RowCount = table.RowStyles.Count
            Controls.Add(table)
            ' In front of the toolbar, so the toolbar takes the top and the report the rest.
            table.BringToFront()
            _report = table
            ResumeLayout()
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf OnRenderingComplete)) Else OnRenderingComplete()
        End Sub

        Private Sub OnRenderingComplete()
            RaiseEvent RenderingComplete(Me, New RenderingCompleteEventArgs())
        End Sub

        ''' <summary>Asks for a printer and prints the report's lines on it.</summary>
        Public Function PrintDialog() As DialogResult
            Dim doc As New PrintDocument With {.DocumentName = If(LocalReport.ReportEmbeddedResource, LocalReport.ReportPath), .PrinterSettings = PrinterSettings}
            If _pageSettings IsNot Nothing Then doc.DefaultPageSettings = _pageSettings
            Using dlg As New Global.System.Windows.Forms.PrintDialog With {.Document = doc, .UseEXDialog = True}
                Dim result As DialogResult = dlg.ShowDialog(Me)
                If result = DialogResult.OK Then
                    Dim lines As List(Of String) = LocalReport.ReportLines()
                    Dim index As Integer = 0
                    AddHandler doc.PrintPage,
                        Sub(s, ev)
                            ' In points: on a printer's page Mono draws text in points whatever the page unit
                            ' (clip and lines follow the unit), so the margins (hundredths of an inch) go in points.
                            ev.Graphics.PageUnit = GraphicsUnit.Point
                            Dim m As Rectangle = ev.MarginBounds
                            LocalReport.DrawLines(ev.Graphics, Rectangle.Round(New RectangleF(m.X * 0.72F, m.Y * 0.72F, m.Width * 0.72F, m.Height * 0.72F)), lines, index)
                            ev.HasMorePages = index < lines.Count
                        End Sub
                    doc.Print()
                End If
                Return result
            End Using
        End Function

        ''' <summary>
        ''' Asks for a file and writes the report there in the given rendering, on the pages it prints on
        ''' (PDF: one file; page images: the first page at the chosen name, page n beside it as name_n).
        ''' </summary>
        Public Function ExportDialog(extension As RenderingExtension) As DialogResult
            Dim pdf As Boolean = String.Equals(extension.Name, "PDF", StringComparison.OrdinalIgnoreCase)
            Using dlg As New SaveFileDialog With {.Filter = If(pdf, "PDF document (*.pdf)|*.pdf", "PNG image (*.png)|*.png"), .DefaultExt = If(pdf, "pdf", "png"), .AddExtension = True}
                Dim result As DialogResult = dlg.ShowDialog(Me)
                If result = DialogResult.OK Then
                    Dim streams As New List(Of Stream)
                    Dim warnings As Warning() = Nothing
                    Try
                        LocalReport.Render(extension.Name, "<DeviceInfo><OutputFormat>PNG</OutputFormat>" & PageDeviceInfo() & "</DeviceInfo>",
                            Function(name, ext, enc, mime, seek)
                                Dim file As String = If(streams.Count = 0, dlg.FileName,
                                    Path.Combine(Path.GetDirectoryName(dlg.FileName), Path.GetFileNameWithoutExtension(dlg.FileName) & "_" & (streams.Count + 1) & Path.GetExtension(dlg.FileName)))
                                streams.Add(New FileStream(file, FileMode.Create))
                                Return streams(streams.Count - 1)
                            End Function, warnings)
                    Finally
                        streams.ForEach(Sub(s) s.Dispose())
                    End Try
                End If
                Return result
            End Using
        End Function

        ''' <summary>The page size and margins of the page settings set on the viewer, as DeviceInfo elements.</summary>
        Private Function PageDeviceInfo() As String
            If _pageSettings Is Nothing Then Return ""
            Dim size As PaperSize = _pageSettings.PaperSize
            Dim m As Margins = _pageSettings.Margins
            Dim inches = Function(tag As String, hundredths As Integer) "<" & tag & ">" & (hundredths / 100).ToString(Globalization.CultureInfo.InvariantCulture) & "in</" & tag & ">"
            Return inches("PageWidth", If(_pageSettings.Landscape, size.Height, size.Width)) & inches("PageHeight", If(_pageSettings.Landscape, size.Width, size.Height)) &
                inches("MarginLeft", m.Left) & inches("MarginRight", m.Right) & inches("MarginTop", m.Top) & inches("MarginBottom", m.Bottom)
        End Function
    End Class

End Namespace
