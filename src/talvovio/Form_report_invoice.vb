' Shows one invoice in two local report viewers, then prints it or exports it to PDF. When the
' form appears, Preview_Click looks up the invoice header through Class_center, loads its lines
' into the grid, numbers them and works out line totals and the grand total. It then calls
' Button2_Click, which turns those text fields and the active profile into report parameters for
' both viewers and ends in print2 for page layout and refresh. The order matters: the totals must
' be written before the parameters are built, and print2 won't refill lines that are already
' loaded, so the numbers and totals written there survive.
Imports System.IO
Imports Microsoft.Reporting.WinForms
Namespace talvovio
Public Class Form_report_invoice
    Public _invimage As System.Drawing.Image = Nothing

    ''' <summary>
    ''' With a new row, Mono's grid opens a pending row in the BindingSource and then shows no row of
    ''' the invoice filled after it (only its empty new row, which Preview's total loop cannot parse).
    ''' The grid only shows the invoice's lines: it gets no new row.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        DataGridView1.AllowUserToAddRows = False
    End Sub

    Private Sub Form_report_invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection is closed before its string is swapped, because an open connection's
        ' string can't be changed. It is then left open for the fills in Preview_Click and print2.
        Me.Invoice_detailsTableAdapter.Connection.Close()
        Me.Invoice_detailsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Me.Invoice_detailsTableAdapter.Connection.Open()
        ' With ClearBeforeFill set, every FillByInvoiceID replaces the table's rows, which is why
        ' print2 checks for loaded rows before filling.
        Me.Invoice_detailsTableAdapter.ClearBeforeFill = True
        GroupBox_printing.Visible = True
    End Sub

    Sub print2()
        Me.Text = "Print Invoice No:" & Tx_invoiceID.Text.ToString.Trim
        ' Loaded only when not yet held: a refill would drop the sortno and Total Preview wrote.
        If DataSet_invoice.invoice_details.Select("invoiceID = " & Val(Tx_invoiceID.Text)).Length = 0 Then Me.Invoice_detailsTableAdapter.FillByInvoiceID(Me.DataSet_invoice.invoice_details, Tx_invoiceID.Text)

        ' Page settings are reset and applied again on every call, and both viewers follow the
        ' form's right-to-left layout.
        ReportViewer1.ResetPageSettings()
        ReportViewer1.RightToLeft = Me.RightToLeft
        ReportViewer2.ResetPageSettings()
        ReportViewer2.RightToLeft = Me.RightToLeft

        Dim ps7 As New Printing.PageSettings
        Dim ps As New Printing.PageSettings
        Dim prnSettings As New Printing.PrinterSettings
        Dim prnSettings7 As New Printing.PrinterSettings

        ' Both settings name the default printer as made. IsDefaultPrinter is a Boolean, not a
        ' printer name: assigned as PrinterName ("True"), Mono's setter throws on the unknown printer.

        ps7.Landscape = True
        ps.Landscape = False
        Dim height, width As Integer
        width = 15
        height = 21
        ps7.Margins.Left = 0
        ps7.Margins.Right = 0
        ps7.Margins.Top = 0
        ps7.Margins.Bottom = 0
        ps.Margins.Left = 0
        ps.Margins.Right = 0
        ps.Margins.Top = 0
        ps.Margins.Bottom = 0

        ' Paper size is given in centimetres and turned into hundredths of an inch: 15 cm gives
        ' CInt(592.89) = 593 and 21 cm gives CInt(830.04) = 830.
        ps7.PaperSize = New Printing.PaperSize("A5", CInt(width * 100 / 2.53), CInt(height * 100 / 2.53))

        ' ReportViewer1 gets the landscape A5 settings and ReportViewer2 the portrait defaults.
        ' Only ReportViewer2 is refreshed here.
        ReportViewer1.SetPageSettings(ps7)
        ReportViewer1.PrinterSettings = prnSettings
        ReportViewer2.SetPageSettings(ps)

        ReportViewer2.PrinterSettings = prnSettings7
        ReportViewer2.RefreshReport()
    End Sub


    Private Sub Preview_Click(sender As Object, e As EventArgs) Handles Button_preview.Click
        GroupBox_printing.Visible = True
        GroupBox_printing.Refresh()
        ' The invoice must exist before any field is filled. Otherwise the form keeps its earlier
        ' values and focus returns to the ID box.
        If Class_center.invID2Exits(Tx_invoiceID.Text) Then


            tx_voucherNo.Text = Tx_invoiceID.Text
            tx_buyerID.Text = Class_center.invID2buyID(Tx_invoiceID.Text)
            Dim dat As Date = Class_center.invID2date(Tx_invoiceID.Text)
            ' The stored date is shown through Class_farsi.MiladiToShamsi, while DateTimePicker1
            ' keeps the same date for the report's date parameter.
            Tx_FDate.Text = Class_farsi.MiladiToShamsi(dat)

            Tx_BuyerName.Text = Class_center.IDtoaccName(tx_buyerID.Text)

            Tx_Buyer_address.Text = Class_center.ClientAccountID2address(tx_buyerID.Text)
            Tx_Buyer_phone.Text = Class_center.ClientAccountID2tel(tx_buyerID.Text)
            Tx_deliveryAddress.Text = Class_center.ClientAccountID2DeliveryAddress(tx_buyerID.Text)

            tx_invoiceno.Text = Class_center.invID2invno(Tx_invoiceID.Text)

            tx_comments.Text = Class_center.invID2comments(Tx_invoiceID.Text)
            ' Extra charges are set to zero here but still count in the grand total and in the
            ' para_extra parameter.
            Tx_extra.Text = 0


            tx_taxAmount.Text = Class_center.invID2TaxAmount(Tx_invoiceID.Text)
            tx_discount.Text = Class_center.invID2DiscountAmount(Tx_invoiceID.Text)
            DateTimePicker1.Value = Class_center.invID2date(Tx_invoiceID.Text)
            ' This fill always reloads the lines, clearing the numbers and totals of an earlier
            ' preview before the loop below writes new ones.
            Me.Invoice_detailsTableAdapter.FillByInvoiceID(Me.DataSet_invoice.invoice_details, Tx_invoiceID.Text)

            Tx_subTotal.Text = 0
            Tx_Total.Text = 0
            For I As Integer = 0 To DataGridView1.Rows.Count - 1

                ' Lines are numbered 1, 2, 3… in grid order. print2 relies on these values staying
                ' in the table, so it doesn't refill.
                DataGridView1.Rows(I).Cells(Sortno_Column.Name).Value = I + 1

                ' A line with no quantity or no price totals zero, and a missing discount counts
                ' as zero. For example, qty 3, price 2500 and discount 500 give 3 × 2500 − 500 =
                ' 7000.
                If Not IsDBNull(DataGridView1.Rows(I).Cells(Qty_Column.Name).Value) And Not IsDBNull(DataGridView1.Rows(I).Cells(Price_Column.Name).Value) Then
                    Dim total1 As Decimal = 0
                    total1 = DataGridView1.Rows(I).Cells(Qty_Column.Name).Value * DataGridView1.Rows(I).Cells(Price_Column.Name).Value - IIf(IsDBNull(DataGridView1.Rows(I).Cells(Discount_Column.Name).Value), 0, DataGridView1.Rows(I).Cells(Discount_Column.Name).Value)
                    DataGridView1.Rows(I).Cells(Total_Column.Name).Value = total1

                Else

                    DataGridView1.Rows(I).Cells(Total_Column.Name).Value = 0

                End If

                ' The subtotal is kept as text and parsed again on each pass, so both the running
                ' sum and each line total must parse as decimals.
                Tx_subTotal.Text = Decimal.Parse(Tx_subTotal.Text) + Decimal.Parse(DataGridView1.Rows(I).Cells(Total_Column.Name).Value)
            Next
            Tx_Total.Text = 0
            ' Grand total = subtotal + extra + tax − discount, e.g. 7000 + 0 + 630 − 100 = 7530.
            ' The tax and discount text must parse as decimals or Decimal.Parse throws.
            Tx_Total.Text = Decimal.Parse(Tx_subTotal.Text) + Decimal.Parse(Tx_extra.Text) + Decimal.Parse(tx_taxAmount.Text) - Decimal.Parse(tx_discount.Text)

            ' Rounding to no decimals happens only after all the arithmetic. These formatted
            ' strings are what Button2_Click sends to the reports.
            Tx_Total.Text = FormatNumber(Tx_Total.Text, 0)
            Tx_subTotal.Text = FormatNumber(Tx_subTotal.Text, 0)
            ' Building the parameters ends in print2, so the preview is rendered right away.
            Button2_Click(e, e)
        Else
            MessageBox.Show("Invoice ID: " + Tx_invoiceID.Text.ToString + " Not exitst !")
            Tx_invoiceID.Focus()
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The progress steps are only visual feedback while the parameters are built. The group is
        ' hidden again at the end.
        ProgressBar_print.Value = 0
        ProgressBar_print.Refresh()
        GroupBox_printing.Visible = True
        GroupBox_printing.Refresh()
        ProgressBar_print.Value = 10
        ProgressBar_print.Refresh()
        ' Variables
        Dim Para_YourStreet As New ReportParameter("Para_YourStreet", Class_center.ActiveProfile_to_OfficeAddress() & " " & _
                                                       Class_center.ActiveProfile_to_city() & " " & _
                                                       Class_center.ActiveProfile_to_country(), True)
        ProgressBar_print.Value = 15
        ProgressBar_print.Refresh()
        Dim Para_YourTelephone As New ReportParameter("Para_YourTelephone", "Tel: " & Class_center.ActiveProfile_to_tel() & " Fax: " & Class_center.ActiveProfile_to_fax(), True)
        Dim Para_voucherNo As New ReportParameter("Para_voucherNo", "V: " & tx_voucherNo.Text.ToString(), True)
        Dim Para_invoiceno As ReportParameter
        ' An empty invoice number gives an empty parameter rather than a bare "Invoice: " label.
        If tx_invoiceno.Text.ToString.Length > 0 Then
            Para_invoiceno = New ReportParameter("Para_invoiceno", "Invoice: " & tx_invoiceno.Text.ToString, True)
        Else
            Para_invoiceno = New ReportParameter("Para_invoiceno", "", True)
        End If
        ProgressBar_print.Value = 20
        ProgressBar_print.Refresh()
        Dim Para_BuyerName As New ReportParameter("Para_BuyerName", Tx_BuyerName.Text.ToString(), True)
        Dim Para_buyerTels As New ReportParameter("Para_buyerTels", "تلفن: " & Tx_Buyer_phone.Text & " آدرس: " & Tx_Buyer_address.Text, True)

        Dim Para_DeliveryAddress As New ReportParameter("Para_DeliveryAddress", Tx_deliveryAddress.Text, True)
        Dim Para_comments As New ReportParameter("Para_comments", tx_comments.Text, True)
        Dim Para_InvoiceDate As New ReportParameter("Para_InvoiceDate", DateTimePicker1.Value.ToShortDateString(), True)
        Dim txpayment As String = "پرداخت توسط کارت اعتباری شماره:" & vbNewLine & "0000-0000-0000-0000"
        Dim Para_payment As New ReportParameter("Para_payment", txpayment, True)


        Dim image_exist As Boolean = False
        Dim img As System.Drawing.Image = Nothing
        img = Class_center.ActiveProfile_to_logo_image()
        Dim imagefilepath = ""
        Dim show_name As Boolean
        Dim companyname As String

        ' Without a logo the company name is prepared instead. With one, the image is written to a
        ' fixed temp file name, so each print overwrites the previous file.
        If IsNothing(img) Then
            show_name = True
            companyname = Class_center.ActiveProfile_to_name
        Else
            show_name = False
            companyname = ""
            image_exist = True
            ' The logo is written to the user's temp folder (the program's own folder may not be
            ' writable) and overwritten on every print, so the report can load it as an external file.
            imagefilepath = Path.Combine(Path.GetTempPath(), Path.GetFileName(System.Windows.Forms.Application.ExecutablePath) & "_logo" & ".jpg")
            img.Save(imagefilepath)
        End If

        ' The local path becomes a file URI, the form an external report image is loaded from.
        imagefilepath = "file:///" & imagefilepath
        ' The check box alone decides what the report shows: ticked hides the name, unticked shows
        ' the name and blanks the image path. The branch above matters only for writing the file.
        If CheckBox_logo.Checked Then
            show_name = False
            companyname = ""
        Else
            companyname = Class_center.ActiveProfile_to_name
            show_name = True
            imagefilepath = ""
        End If
        ' The third ReportParameter argument is visibility, so the company name parameter is
        ' hidden whenever the logo is chosen.
        Dim Para_imagelogo As New ReportParameter("para_imagelogo", imagefilepath, True)
        Dim Para_yourcompany As New ReportParameter("Para_yourcompany", companyname, show_name)
        ' External images must be enabled on each local report, or the file URI parameter won't
        ' load.
        ReportViewer1.LocalReport.EnableExternalImages = True
        ReportViewer1.LocalReport.SetParameters(Para_imagelogo)
        ReportViewer2.LocalReport.EnableExternalImages = True
        ReportViewer2.LocalReport.SetParameters(Para_imagelogo)
        ' The invoice date parameter goes to ReportViewer2 only.
        ReportViewer2.LocalReport.SetParameters(Para_InvoiceDate)

        Dim Para_vat As New ReportParameter("para_vat", tx_taxAmount.Text, True)

        Dim Para_extra As New ReportParameter("para_extra", Tx_extra.Text, True)
        Dim Para_discount As New ReportParameter("para_discount", tx_discount.Text, True)
        Dim Para_total As New ReportParameter("para_total", Tx_Total.Text, True)
        Dim Para_salesperson_text As String = ""
        If Tx_SalesPersonName.Text.Trim.Length > 0 Then
            Para_salesperson_text = "Sales Person: " + Tx_SalesPersonName.Text
        Else
            Para_salesperson_text = ""
        End If
        Dim Para_salesperson As New ReportParameter("Para_salesperson", Para_salesperson_text, True)
        Dim para_subtotal_text As String = Tx_subTotal.Text.ToString
        Dim para_subtotal As New ReportParameter("para_subtotal", para_subtotal_text, True)
        ProgressBar_print.Refresh()
        ' Each parameter is set on both viewers one at a time, so both reports receive the same
        ' totals and header text.
        ReportViewer1.LocalReport.SetParameters(para_subtotal)
        ReportViewer1.LocalReport.SetParameters(Para_vat)
        ReportViewer1.LocalReport.SetParameters(Para_extra)
        ReportViewer1.LocalReport.SetParameters(Para_discount)
        ReportViewer1.LocalReport.SetParameters(Para_total)
        ReportViewer2.LocalReport.SetParameters(para_subtotal)
        ReportViewer2.LocalReport.SetParameters(Para_vat)
        ReportViewer2.LocalReport.SetParameters(Para_extra)
        ReportViewer2.LocalReport.SetParameters(Para_discount)
        ReportViewer2.LocalReport.SetParameters(Para_total)
        ProgressBar_print.Value = 45
        ProgressBar_print.Refresh()

        ReportViewer1.LocalReport.SetParameters(Para_salesperson)
        ReportViewer1.LocalReport.SetParameters(Para_buyerTels)

        ReportViewer1.LocalReport.SetParameters(Para_YourStreet)

        ReportViewer1.LocalReport.SetParameters(Para_yourcompany)
        ReportViewer1.LocalReport.SetParameters(Para_YourTelephone)

        ReportViewer1.LocalReport.SetParameters(Para_BuyerName)
        ReportViewer1.LocalReport.SetParameters(Para_voucherNo)

        ReportViewer2.LocalReport.SetParameters(Para_salesperson)
        ReportViewer2.LocalReport.SetParameters(Para_buyerTels)

        ReportViewer2.LocalReport.SetParameters(Para_YourStreet)

        ReportViewer2.LocalReport.SetParameters(Para_yourcompany)
        ReportViewer2.LocalReport.SetParameters(Para_YourTelephone)

        ReportViewer2.LocalReport.SetParameters(Para_BuyerName)
        ReportViewer2.LocalReport.SetParameters(Para_voucherNo)

        ProgressBar_print.Value = 55
        ProgressBar_print.Refresh()
        ReportViewer1.LocalReport.SetParameters(Para_invoiceno)
        ReportViewer1.LocalReport.SetParameters(Para_comments)

        ReportViewer2.LocalReport.SetParameters(Para_invoiceno)
        ReportViewer2.LocalReport.SetParameters(Para_comments)

        ProgressBar_print.Value = 75
        ProgressBar_print.Refresh()
        ReportViewer1.LocalReport.SetParameters(Para_DeliveryAddress)
        ReportViewer2.LocalReport.SetParameters(Para_DeliveryAddress)
        ProgressBar_print.Value = 85
        ProgressBar_print.Refresh()
        ' print2 runs once every parameter is set. It applies the page settings and refreshes
        ' ReportViewer2, and the progress group is hidden after it returns.
        print2()

        GroupBox_printing.Visible = False
        GroupBox_printing.Refresh()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The renderers LocalReport offers are searched by name, and the export dialog opens only
        ' for the PDF one.
        Dim exportOptions As RenderingExtension() = ReportViewer1.LocalReport.ListRenderingExtensions()
        Dim idx As Integer = -1
        Dim i As Integer
        For i = 0 To exportOptions.Count - 1
            If exportOptions(i).Name = "PDF" Then
                idx = i
                Exit For
            End If
        Next
        If idx > -1 Then
            ReportViewer1.ExportDialog(exportOptions(idx))
        Else
            MsgBox("PDF Export not available")

        End If
    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs)
        ' Re-renders both viewers with the data and parameters they already hold.
        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()
    End Sub

    Public Shared m_currentPageIndex As Integer
    Public Shared m_streams As IList(Of Stream)


    Private Sub Bt_print_onScreen_Click(sender As Object, e As EventArgs) Handles Bt_print_onScreen.Click
        ' Printing goes through ReportViewer2, the one given the portrait settings.
        ReportViewer2.PrintDialog()


    End Sub

    Private Sub Form_report_invoice_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The preview runs as soon as the form is shown, so Tx_invoiceID must hold the invoice ID
        ' before the form is displayed.
        Preview_Click(e, e)
    End Sub
End Class
End Namespace
