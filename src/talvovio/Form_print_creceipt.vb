Namespace talvovio
Public Class Form_print_creceipt

    Private Sub Form_print_creceipt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string can only be changed while the connection is closed.
        Voucher_dtlsTableAdapter.Connection.Close()
        Voucher_dtlsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Voucher_dtlsTableAdapter.Connection.Open()
        FillReceipt()
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Loads the lines of the receipt named by the report parameter ReportParameter_voucherno, which
    ''' Form_ReceiptCash sets to the visible voucher number ("CR-" and the system ID, e.g. "CR-57").
    ''' Returns the system ID whose lines were loaded.
    ''' </summary>
    Public Function FillReceipt() As Integer
        Dim voucherno As String = ReportViewer1.LocalReport.GetParameters()("ReportParameter_voucherno").Values(0)
        Dim voucherid As Integer = CInt(Val(voucherno.Replace("CR-", "")))
        Me.Text = "Print Cash Receipt No: " & voucherno
        Voucher_dtlsTableAdapter.FillByVoucherID(DataSet_journal.voucher_dtls, voucherid)
        Return voucherid
    End Function
End Class
End Namespace
