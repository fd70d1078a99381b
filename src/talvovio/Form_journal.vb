Namespace talvovio
Public Class Form_journal
    ''' <summary>
    ''' With a new row, Mono's grid opens a pending row in the BindingSource and then shows none of the
    ''' journal lines filled after it. The journal is only viewed here: the grid gets no new row.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        DataGridView1.AllowUserToAddRows = False
    End Sub

    Private Sub Form_journal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Voucher_dtlsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        ' ClearBeforeFill is True, so Fill replaces rows rather than appending.
        Me.Voucher_dtlsTableAdapter.Fill(Me.DataSet_journal.voucher_dtls)

    End Sub

    ''' <summary>
    ''' Voucher lines carry no scans. Mono's image cell hands a NULL scan to the ImageConverter, which
    ''' cannot convert DBNull and stops the grid painting (.NET shows no image): it is shown as none.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        If IsDBNull(e.Value) AndAlso TypeOf DataGridView1.Columns(e.ColumnIndex) Is DataGridViewImageColumn Then
            e.Value = Nothing
            e.FormattingApplied = True
        End If
    End Sub
End Class
End Namespace
