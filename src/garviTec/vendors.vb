' Lists accounts loaded through the payable fill query from the company data file, and lets the
' user pick one row with Return.
Namespace garviTec
Public Class vendors
    Private Sub customers_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim xcdatafile As String

        ' The adapter's connection is reopened on a connection string built from the shared
        ' company data file path, replacing its earlier setting before the fill.
        xcdatafile = "Data Source=" & Class_center.companydatafile
        If Not IsNothing(xcdatafile) Then
            AccountsTableAdapter.Connection.Close()
            AccountsTableAdapter.Connection.ConnectionString = xcdatafile
            AccountsTableAdapter.Connection.Open()

        End If

        Me.AccountsTableAdapter.FillByAccountsPayable(Me.Data_tablesDataSet_accounts.accounts)
        AccountsTableAdapter.Connection.Close()
    End Sub

    Private Sub DataGridView_main_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView_main.KeyDown
        ' On Return, the current row's internal value and name are copied into the two labels and
        ' the form closes; other keys, or an empty grid, do nothing.
        If e.KeyCode = Keys.Return AndAlso DataGridView_main.CurrentRow IsNot Nothing Then
            Label_selectedInternal.Text = CStr(DataGridView_main.CurrentRow.Cells(Me.Column_internal2.Name).Value)
            Label_SelectedCustomerName.Text = CStr(DataGridView_main.CurrentRow.Cells(Me.Column_accname.Name).Value)
            Me.Close()
     
        End If
    End Sub
End Class
End Namespace
