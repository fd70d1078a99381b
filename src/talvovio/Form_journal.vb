Namespace talvovio
Public Class Form_journal

    Private Sub Form_journal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Voucher_dtlsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        ' ClearBeforeFill is True, so Fill replaces rows rather than appending.
        Me.Voucher_dtlsTableAdapter.Fill(Me.DataSet_journal.voucher_dtls)

    End Sub
End Class
End Namespace
