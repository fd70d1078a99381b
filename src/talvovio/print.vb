Imports Microsoft.Reporting.WinForms
Imports System.IO
Imports System.Drawing
Imports System.Collections.Generic
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Text
Imports System.Data


Namespace talvovio
''' <summary>
''' Shared fields carry the rendered pages from one call to the next. Run loads data, Export fills
''' m_streams, Print resets the page index and starts printing, PrintPage is raised once per page,
''' and Dispose closes the streams.
''' </summary>
Public Class print
    Implements IDisposable
    ''' <summary>
    ''' Holds one MemoryStream per rendered page, filled through CreateStream. It is Nothing after
    ''' Dispose.
    ''' </summary>
    Public Shared m_streams As IList(Of Stream)
    ''' <summary>
    ''' Index of the next page that PrintPage draws. Print sets it back to 0.
    ''' </summary>
    Public Shared m_currentPageIndex As Integer
    Public Shared Function LoadSalesData(testno As Integer) As DataTable
        ' A connection string can only be changed while the connection is closed, so the
        ' connection is closed first.
        Form_print_pakat.Gold_testsTableAdapter.Connection.Close()
        Form_print_pakat.Gold_testsTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        Form_print_pakat.Gold_testsTableAdapter.Connection.Open()

        Try
            ' Fills Gold_tests on the default Form_print_pakat instance with rows for testno. The
            ' Finally closes the connection even if the fill throws.
            Form_print_pakat.Gold_testsTableAdapter.FillByTestNo(Form_print_pakat.DataSet_Gold.Gold_tests, testno)
        Finally
            Form_print_pakat.Gold_testsTableAdapter.Connection.Close()
        End Try

        Return Form_print_pakat.DataSet_Gold.Tables(0)
    End Function

    ''' <summary>
    ''' Render calls this for each output stream it needs. Export must have created m_streams before
    ''' the call, because the stream is added to that list.
    ''' </summary>
    Public Shared Function CreateStream(name As String, fileNameExtension As String, encoding As Encoding, mimeType As String, willSeek As Boolean) As Stream
        Dim stream As Stream = New MemoryStream()
        m_streams.Add(stream)

        Return stream
    End Function

    Public Shared Sub Export(report As LocalReport)
        Dim warnings As Warning() = Nothing
        ' Asks for EMF pages, 8.5 by 11 inches, with 0.25-inch margins on every side.
        Dim deviceInfo As String = "<DeviceInfo><OutputFormat>" & "EMF</OutputFormat><PageWidth>8.5in</PageWidth><PageHeight>11in" & "</PageHeight><MarginTop>0.25in</MarginTop><MarginLeft>" & "0.25in</MarginLeft><MarginRight>0.25in</MarginRight><Mar" & "ginBottom>0.25in</MarginBottom></DeviceInfo>"

        ' Starts a new list so that pages from an earlier render are not mixed in.
        m_streams = New List(Of Stream)
        report.Render("Image", deviceInfo, AddressOf CreateStream, _
           warnings)

        ' Each stream is rewound so the Metafile in PrintPage reads it from the start.
        For Each stream As Stream In m_streams
            stream.Position = 0
        Next
    End Sub
    ''' <summary>
    ''' Draws page m_currentPageIndex over the whole page, shifted by the hard margins. For example,
    ''' with HardMarginX of 25 in hundredths of an inch, the rectangle starts at x = -25.
    ''' </summary>
    Public Shared Sub PrintPage(sender As [Object], ev As PrintPageEventArgs)
        ' The PageBounds will include the margins.
        ' The Graphics.VisibleClipBounds does NOT.

        ' How to draw the report in the available space.
        ' Here, we'll maximize the image size to the physical page margins.
        Dim m As New Metafile(m_streams(m_currentPageIndex))

        ' Adjust rectangular area with printer margins.
        Dim adjustedRect As New Rectangle(ev.PageBounds.Left - CInt(ev.PageSettings.HardMarginX), ev.PageBounds.Top - CInt(ev.PageSettings.HardMarginY), ev.PageBounds.Width, ev.PageBounds.Height)


        ' Draw a white background for the report
        ev.Graphics.FillRectangle(Brushes.White, adjustedRect)

        ' Draw the report content
        ev.Graphics.DrawImage(m, adjustedRect)
        m.Dispose()

        ' Prepare for the next page. Make sure we haven't hit the end.
        m_currentPageIndex += 1
        ' With three streams, drawing index 2 moves the index to 3; 3 < 3 is False, so printing
        ' stops.
        ev.HasMorePages = (m_currentPageIndex < m_streams.Count)
    End Sub

    ''' <summary>
    ''' Prints on the default printer. It throws if Export has not produced any pages or if that
    ''' printer is not valid.
    ''' </summary>
    Public Shared Sub Print()
        If m_streams Is Nothing OrElse m_streams.Count = 0 Then
            Throw New Exception("Error: no stream to print.")
        End If
        Using printDoc As New PrintDocument()
            If Not printDoc.PrinterSettings.IsValid Then
                Throw New Exception("Error: cannot find the default printer.")
            Else
                AddHandler printDoc.PrintPage, AddressOf PrintPage
                m_currentPageIndex = 0

                printDoc.Print()
            End If
        End Using

    End Sub

    ''' <summary>
    ''' The data table is bound to the report under the name "Sales". The Finally runs Dispose on a
    ''' new instance, which is enough because Dispose only touches Shared fields.
    ''' </summary>
    Public Shared Sub Run(EmbadedReportfile As String, testno As Integer)
        Dim localReport As New LocalReport()
        Try
            localReport.ReportEmbeddedResource = EmbadedReportfile


            localReport.DataSources.Add(New ReportDataSource("Sales", LoadSalesData(testno)))
            Export(localReport)
            Print()
        Finally
            Dim releaser As New print()
            releaser.Dispose()
        End Try
    End Sub

#Region " IDisposable Support "
    ''' <summary>
    ''' Closes every page stream and sets the list to Nothing. After this, Print throws "no stream"
    ''' until Export runs again.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If m_streams IsNot Nothing Then
            For Each stream As Stream In m_streams
                stream.Close()
            Next
            m_streams = Nothing
        End If
    End Sub
#End Region
End Class
End Namespace
