Namespace talvovio
Public Class Form_print_pakat

    Public Sub Form_print_pakat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string can only be changed while the connection is closed.
        Gold_testsTableAdapter.Connection.Close()
        Gold_testsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection
        Gold_testsTableAdapter.Connection.Open()

        ' TextBox1 must hold the test number before Load runs; non-numeric text makes CInt throw.
        Me.Gold_testsTableAdapter.FillByTestNo(Me.DataSet_Gold.Gold_tests, CInt(TextBox1.Text))


        ReportViewer1.ResetPageSettings()
        Dim myPageSetup As New System.Drawing.Printing.PageSettings
        Dim myPrinterSetup As New System.Drawing.Printing.PrinterSettings


        ' The settings name the default printer as made. IsDefaultPrinter is a Boolean, not a printer
        ' name: assigned as PrinterName ("True"), Mono's setter throws on the unknown printer.
        myPageSetup.Landscape = False

        Dim rH As Integer = 21
        Dim rW As Integer = 15
        ' PaperSize takes the width, then the height, in hundredths of an inch, so the 15 cm width
        ' gives 1500 / 2.53 = 593 and the 21 cm height 830.
        myPageSetup.PaperSize = New System.Drawing.Printing.PaperSize("A5", CInt(rW * 100 / 2.53), CInt(rH * 100 / 2.53))
        myPageSetup.Margins.Left = 0
        myPageSetup.Margins.Right = 0
        myPageSetup.Margins.Top = 0
        myPageSetup.Margins.Bottom = 0
        ReportViewer1.SetPageSettings(myPageSetup)
        ReportViewer1.PrinterSettings = myPrinterSetup
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim p As New System.Drawing.Printing.PrinterSettings
        p.Copies = 2
        ReportViewer1.PrintDialog()
    End Sub

    Private Sub Form_print_pakat_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown

    End Sub

    Private Sub ReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportViewer1.Load

    End Sub

    ''' <summary>
    ''' This fires after every render, so each refresh opens the print dialog again.
    ''' </summary>
    Private Sub ReportViewer1_RenderingComplete(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles ReportViewer1.RenderingComplete
        Dim p As New System.Drawing.Printing.PrinterSettings
        p.Copies = 2
        ReportViewer1.PrintDialog()
    End Sub
End Class
End Namespace
