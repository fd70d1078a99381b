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

        ''' <summary>The one output this stand-in renders: page images.</summary>
        Public Function ListRenderingExtensions() As RenderingExtension()
            Return {New RenderingExtension("Image")}
        End Function

        ''' <summary>
        ''' Renders the report's lines as page images, one stream per page from createStream. The page
        ''' size and margins come from deviceInfo (PageWidth, PageHeight, Margin*; inches), the
        ''' picture format from its OutputFormat (PNG, BMP, JPEG, GIF or TIFF; PNG when none is given).
        ''' </summary>
        Public Sub Render(format As String, deviceInfo As String, createStream As CreateStreamCallback, ByRef warnings As Warning())
            If Not String.Equals(format, "Image", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException("The report stand-in renders only the Image format, not " & format & ".")
            End If
            Dim info As String = If(deviceInfo, "")
            Dim outFormat As String = Regex.Match(info, "<OutputFormat>\s*(\w+)\s*<", RegexOptions.IgnoreCase).Groups(1).Value.ToUpperInvariant()
            Dim formats As New Dictionary(Of String, ImageFormat) From {{"", ImageFormat.Png}, {"PNG", ImageFormat.Png}, {"BMP", ImageFormat.Bmp},
                {"JPEG", ImageFormat.Jpeg}, {"GIF", ImageFormat.Gif}, {"TIFF", ImageFormat.Tiff}}
            If Not formats.ContainsKey(outFormat) Then
                Throw New NotSupportedException("The report stand-in cannot write " & outFormat & " pages here; ask for PNG, BMP, JPEG, GIF or TIFF.")
            End If
            Dim inch As Func(Of String, Double, Integer) =
                Function(tag, dflt)
                    Dim m As Match = Regex.Match(info, "<" & tag & ">\s*([\d.]+)\s*in\s*<", RegexOptions.IgnoreCase)
                    Return CInt(If(m.Success, Double.Parse(m.Groups(1).Value, Globalization.CultureInfo.InvariantCulture), dflt) * 96)
                End Function
            Dim margins As New Rectangle(inch("MarginLeft", 0.25), inch("MarginTop", 0.25), 0, 0)
            margins.Width = inch("PageWidth", 8.5) - margins.Left - inch("MarginRight", 0.25)
            margins.Height = inch("PageHeight", 11) - margins.Top - inch("MarginBottom", 0.25)

            Dim lines As List(Of String) = ReportLines()
            Dim index As Integer = 0
            Dim page As Integer = 0
            Do
                page += 1
                Using bmp As New Bitmap(margins.Right + inch("MarginRight", 0.25), margins.Bottom + inch("MarginBottom", 0.25))
                    Using g As Graphics = Graphics.FromImage(bmp)
                        g.Clear(Color.White)
                        DrawLines(g, margins, lines, index)
                    End Using
                    Dim ext As String = If(outFormat = "", "png", outFormat.ToLowerInvariant())
                    bmp.Save(createStream("page" & page, ext, Nothing, "image/" & ext, False), formats(outFormat))
                End Using
            Loop While index < lines.Count
            warnings = New Warning() {}
        End Sub

        ''' <summary>The report as text: its name, its parameters, then each data source's rows.</summary>
        Friend Function ReportLines() As List(Of String)
            Dim lines As New List(Of String)(ParameterLines())
            For Each ds As ReportDataSource In DataSources
                lines.Add("")
                lines.Add("[" & ds.Name & "]")
                If ds.Value Is Nothing Then Continue For
                Dim props As PropertyDescriptorCollection = ListBindingHelper.GetListItemProperties(ds.Value)
                Dim rows As New List(Of String())
                rows.Add(props.Cast(Of PropertyDescriptor).Select(Function(p) p.Name).ToArray())
                For Each item As Object In CType(ListBindingHelper.GetList(ds.Value), IEnumerable)
                    rows.Add(props.Cast(Of PropertyDescriptor).Select(Function(p) Convert.ToString(p.GetValue(item)).Replace(vbCr, " ").Replace(vbLf, " ")).ToArray())
                Next
                Dim widths = Enumerable.Range(0, props.Count).Select(Function(c) Math.Min(24, rows.Max(Function(r) r(c).Length))).ToArray()
                For Each r As String() In rows
                    lines.Add(String.Join(" | ", r.Select(Function(v, c) If(v.Length > widths(c), v.Substring(0, widths(c)), v.PadRight(widths(c))))))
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

        ''' <summary>Draws lines from index on within bounds; index ends at the first line not drawn.</summary>
        Friend Shared Sub DrawLines(g As Graphics, bounds As Rectangle, lines As List(Of String), ByRef index As Integer)
            Using f As New Font(FontFamily.GenericMonospace, 8)
                Dim y As Single = bounds.Top
                Dim h As Single = f.GetHeight(g)
                Do While index < lines.Count AndAlso (y + h <= bounds.Bottom OrElse y = bounds.Top)
                    g.DrawString(lines(index), f, Brushes.Black, New RectangleF(bounds.Left, y, bounds.Width, h))
                    y += h
                    index += 1
                Loop
            End Using
        End Sub
    End Class

    ''' <summary>
    ''' The viewer: after RefreshReport it shows the report's name and parameters in a text box and
    ''' each data source (name, then its rows in a grid).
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
        Private _completePending As Boolean

        Public Event RenderingComplete(sender As Object, e As RenderingCompleteEventArgs)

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

        ''' <summary>Shows the report's parameters and data sources as they are now.</summary>
        Public Sub RefreshReport()
            SuspendLayout()
            For Each c As Control In Controls.Cast(Of Control).ToList()
                c.Dispose()
            Next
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
            ResumeLayout()
            ' Like the real viewer, the report is finished after this call returns.
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf OnRenderingComplete)) Else _completePending = True
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If _completePending Then
                _completePending = False
                BeginInvoke(New MethodInvoker(AddressOf OnRenderingComplete))
            End If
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
                            LocalReport.DrawLines(ev.Graphics, ev.MarginBounds, lines, index)
                            ev.HasMorePages = index < lines.Count
                        End Sub
                    doc.Print()
                End If
                Return result
            End Using
        End Function

        ''' <summary>Asks for a file and writes the report there in the given rendering (page images:
        ''' the first page at the chosen name, page n beside it as name_n).</summary>
        Public Function ExportDialog(extension As RenderingExtension) As DialogResult
            Using dlg As New SaveFileDialog With {.Filter = "PNG image (*.png)|*.png", .DefaultExt = "png", .AddExtension = True}
                Dim result As DialogResult = dlg.ShowDialog(Me)
                If result = DialogResult.OK Then
                    Dim streams As New List(Of Stream)
                    Dim warnings As Warning() = Nothing
                    Try
                        LocalReport.Render(extension.Name, "<DeviceInfo><OutputFormat>PNG</OutputFormat></DeviceInfo>",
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
    End Class

End Namespace
