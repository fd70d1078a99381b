Namespace talvovio
Public Class Form_acounts_statement

    Private Sub Form_acounts_statement_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string can only be changed while the connection is closed.
        AccountsTableAdapter.Connection.Close()
        AccountsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        AccountsTableAdapter.Connection.Open()
        Voucher_dtlsTableAdapter.Connection.Close()
        Voucher_dtlsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Voucher_dtlsTableAdapter.Connection.Open()

        AccountsTableAdapter.Fill(DataSet_accounts.accounts)
        DataSet_journal.voucher_dtls.Clear()
        Label_balance.Text = ""
    End Sub

    ''' <summary>
    ''' Lists the voucher lines of one account in date order, with the balance after each line
    ''' (debit adds, credit subtracts) written into the balance column shown on the grid.
    ''' Returns the closing balance.
    ''' </summary>
    Public Function ShowStatement(ByVal accountID As Integer) As Decimal
        Voucher_dtlsTableAdapter.FillByAccountID(DataSet_journal.voucher_dtls, accountID)
        Dim balance As Decimal = 0
        For Each row As DataRow In DataSet_journal.voucher_dtls.Rows
            balance = balance + IIf(IsDBNull(row("debit")), 0, row("debit")) - IIf(IsDBNull(row("credit")), 0, row("credit"))
            row("balance") = balance
        Next
        ' The balances are for display only: nothing here is written back to the book.
        DataSet_journal.voucher_dtls.AcceptChanges()
        Label_balance.Text = "Balance: " & FormatNumber(balance, 2)
        Return balance
    End Function

    Private Sub Button_show_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_show.Click
        If ComboBox_accounts.SelectedValue Is Nothing Then
            MsgBox("Please select an account")
        Else
            ShowStatement(CInt(ComboBox_accounts.SelectedValue))
        End If
    End Sub

    Private Sub Button_close_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_close.Click
        Close()
    End Sub
End Class
End Namespace
