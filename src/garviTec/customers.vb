' Removes accounts rows that lack an internal value or a name, then loads the receivable accounts
' from the company data file into the grid; pressing Enter on a row copies that row's internal
' value and name into two labels and closes the form.
Namespace garviTec
Public Class customers
    Private Sub customers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim connect_string As String
        connect_string = "Data Source=" & companydatafile
        ' This delete runs before the fill, so rows with a missing internal value or name never
        ' reach the grid.
        sql_cmd_datafile("delete from accounts where internal is NULL OR name is null;")

        If Not IsNothing(connect_string) Then
            ' The connection is closed before its string is changed and reopened, so the fill
            ' reads from companydatafile.
            AccountsTableAdapter.Connection.Close()
            AccountsTableAdapter.Connection.ConnectionString = connect_string
            AccountsTableAdapter.Connection.Open()
        End If

        Me.AccountsTableAdapter.FillByAccountsReceivable(Me.Data_tablesDataSet_accounts.accounts)
        Me.AccountsTableAdapter.Connection.Close()

    End Sub

    Private Sub DataGridView_main_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView_main.KeyDown
        ' Enter does nothing when no row is current.
        If e.KeyCode = Keys.Enter AndAlso Me.DataGridView_main.CurrentRow IsNot Nothing Then
            Me.Label_selectedInternal.Text = Me.DataGridView_main.CurrentRow.Cells(Column_internal2.Name).Value
            Me.Label_SelectedCustomerName.Text = Me.DataGridView_main.CurrentRow.Cells(Column_accname.Name).Value
            Me.Close()
        End If
    End Sub

End Class
End Namespace
