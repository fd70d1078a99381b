Imports Xunit
Imports talvovio

Namespace Tests

    ' Invoice print through Form_report_invoice with the machine's printer installed (the CUPS
    ' PDF queue): the preview shows the invoice's lines and total, and Export writes them as a PDF.
    Public Class PrintTests

        ' A book with one saved sales invoice of two lines, as Form_sales' Save posts it; its print form
        ' is shown, which runs the preview.
        Private Shared Function PrintedInvoice() As Form_report_invoice
            TestSupport.NewBook("Print Co")
            Assert.True(Class_invoices.PostNewInvoice(1, 1, Class_vouchers.VoucherType_invoice, #3/10/2024#, "", "INV-1", "", "", 72001, "", 1, "", ""))
            Class_invoices.PostNewInvoice_rows(0, Class_vouchers.VoucherType_invoice, 1, 0, 1, 2D, 150D, "Phone X1", "")
            Class_invoices.PostNewInvoice_rows(0, Class_vouchers.VoucherType_invoice, 1, 1, 2, 1D, 800D, "Laptop L5", "")
            Dim f As New Form_report_invoice()
            f.Tx_invoiceID.Text = "1"
            f.Show()
            Return f
        End Function

        <Fact>
        Public Sub Invoice_preview_shows_the_invoices_lines_and_total()
            Using f As Form_report_invoice = PrintedInvoice()
                Dim rows = CType(f.ReportViewer2.LocalReport.DataSources(0).Value, BindingSource).List.Cast(Of DataRowView)()
                Assert.Equal({"Phone X1 300", "Laptop L5 800"}, rows.Select(Function(r) r("itemDescrption") & " " & CDec(r("qty")) * CDec(r("price"))).ToArray())
                ' Each line carries the sort number and total that Preview wrote into the report's rows.
                Assert.Equal({"1 300", "2 800"}, rows.Select(Function(r) r("sortno") & " " & r("Total")).ToArray())
                Assert.Equal("1,100", f.ReportViewer2.LocalReport.GetParameters()("para_total").Values(0))
            End Using
        End Sub

        <Fact>
        Public Sub Export_writes_a_pdf_of_the_invoices_lines()
            Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "invoice-" & Guid.NewGuid().ToString("N") & ".pdf")
            Using f As Form_report_invoice = PrintedInvoice()
                ' The save dialog the Export button opens gets the file name typed and Save pressed.
                StartTests.Playing(Sub() f.Button3.PerformClick(), StartTests.Chooses(file))
            End Using
            Try
                Dim text As String = Process.Start(New ProcessStartInfo("pdftotext", """" & file & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True}).StandardOutput.ReadToEnd()
                Assert.Contains("Phone X1", text)
                Assert.Contains("Laptop L5", text)
                Assert.Contains("para_total: 1,100", text)
            Finally
                IO.File.Delete(file)
            End Try
        End Sub

    End Class

End Namespace
