' Account picker: loading purges account rows lacking an internal value or name, then fills the
' grid from the company data file; Enter copies the current row's internal value and name into two
' labels and closes.
Namespace garviTec
Public Class list_expenses_accounts

    Private Sub DataGridView_main_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridView_main.KeyDown
        ' Without a current row, Enter does nothing and the form stays open.
        If e.KeyCode = Keys.Enter AndAlso DataGridView_main.CurrentRow IsNot Nothing Then
            Me.Label_selectedInternal.Text = DataGridView_main.CurrentRow.Cells(Me.Column_internal2.Name).Value
            Me.Label_SelectedCustomerName.Text = DataGridView_main.CurrentRow.Cells(Me.Column_accname.Name).Value
            Me.Close()
        End If
    End Sub

    Private Sub list_expenses_accounts_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim cnStr As String = "Data Source=" & companydatafile
        'Delete accounts with frbidden values
        sql_cmd_datafile("delete from accounts where internal is NULL OR name is null;")
        If Not IsNothing(cnStr) Then
            Me.AccountsTableAdapter.Connection.Close()
            Me.AccountsTableAdapter.Connection.ConnectionString = cnStr
            Me.AccountsTableAdapter.Connection.Open()
        End If
        Me.AccountsTableAdapter.FillByCharges(Me.Data_tablesDataSet_accounts.accounts)
        Me.AccountsTableAdapter.Connection.Close()

    End Sub
End Class
End Namespace
