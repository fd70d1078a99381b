Namespace garviTec
Public Class Trial_Balance_Report
    Private Sub Trial_Balance_Report_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated

    End Sub

    Private Sub Trial_Balance_Report_GotFocus(sender As Object, e As System.EventArgs) Handles Me.GotFocus

    End Sub
    ''' <summary>
    ''' The connection is closed first because an open connection's string cannot be changed; it
    ''' then points at the company data file.
    ''' </summary>
    Private Sub Trial_Balance_Report_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim str As String
        str = "Data Source=" & companydatafile
        accountsTableAdapter.Connection.Close()
        accountsTableAdapter.Connection.ConnectionString = str
        accountsTableAdapter.Connection.Open()
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ProgressBar1.Visible = True
        ' Turned off at once so the recalculation and report build run only once.
        Me.Timer1.Enabled = False

        Me.accountsTableAdapter.Fill(Me.DataSet_accounts_report.accounts)
        Dim Top As Integer = 0
        Dim pct As Integer
        Dim i As Integer
        Dim total_of_each As Decimal = 0
        pct = DataSet_accounts_report.accounts.Count
        For i = 0 To Me.DataSet_accounts_report.accounts.Count - 1
            ' With 200 rows, row 50 shows Int(5000/200) = 25 percent; an empty table skips the
            ' loop, so pct is never zero here.
            ProgressBar1.Value = (Int(i * 100 / pct))
            Top = Convert.ToInt32(DataSet_accounts_report.accounts.Item(i).INTERNAL)
            total_of_each = account_balance(Top)

            ' Writes each account's computed balance back to the data file, keyed by its internal
            ' number.
            sql_cmd_datafile("Update accounts set balance=" & total_of_each.ToString & " where internal=" & Top.ToString & ";")
        Next i
        'ClearBeforeFill is true
        Me.DataSet_accounts_report.accounts.Clear()
        ProgressBar1.Visible = False
        ' Reloads the emptied table through the balance query so the report shows the new
        ' balances.
        Me.accountsTableAdapter.FillByBalance(Me.DataSet_accounts_report.accounts)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
End Namespace
