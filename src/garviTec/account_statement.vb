' Shows one account's transactions with a running balance. The user types an account code, or
' leaves it blank or zero to pick one from the Accounts_list dialog. Button_select_Click loads
' that account's acctrans rows from the company SQL Server Compact file into
' DataSet_account_statement. It then runs calculatebalance, which walks DataGridView1 and fills
' the balance column and summary labels. Printing is enabled only after a load that returns rows,
' and is disabled again when the account has none.
Imports System.Data.SqlServerCe
Namespace garviTec
Public Class account_statement
    Private Sub account_statement_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Text_N_accountcode.Focus()
    End Sub

    Private Sub account_statement_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Accounts_list.accounttypes = 0
        Text_N_accountcode.Focus()
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_N_accountcode.KeyPress
        ' Pressing Enter (character 13) in the code box runs the same lookup as the Select button.
        If e.KeyChar = ChrW(13) Then
            Button_select_Click(sender, e)
        End If
    End Sub

    Private Sub Text_N_accountcode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text_N_accountcode.TextChanged

    End Sub
    Sub calculatebalance()
        ' This runs only after the load found rows, so row 0 exists. The date range comes from
        ' column 1 of the first and last grid rows in their current order.
        Dim accstartdate As Date = CDate(DataGridView1.Item(1, 0).Value)
        Dim accstopdate As Date = CDate(DataGridView1.Item(1, DataGridView1.Rows.Count - 1).Value)
        Dim oldbalance As Decimal = 0
        For i = 0 To DataGridView1.Rows.Count - 1
            ' Each row continues from the previous row's column 8, subtracts column 7 and adds
            ' column 6. For example, 100 in column 6 gives 100, and then 40 in column 7 on the
            ' next row gives 60.
            If i > 0 Then oldbalance = CDec(DataGridView1.Item(8, i - 1).Value)
            oldbalance -= DataGridView1.Item(7, i).Value
            oldbalance += DataGridView1.Item(6, i).Value
            DataGridView1.Item(8, i).Value = oldbalance
        Next
        ' A positive final balance gets "Dr" and a negative one gets "Cr", both shown unsigned;
        ' zero gets no suffix. For example, -60 shows as "60.00 Cr".
        If oldbalance > 0 Then
            TextBox_balance.Text = Format(Math.Abs(oldbalance), "N2").ToString + " Dr"
        End If
        If oldbalance < 0 Then
            TextBox_balance.Text = Format(Math.Abs(oldbalance), "N2").ToString + " Cr"
        End If
        If oldbalance = 0 Then
            TextBox_balance.Text = Format(Math.Abs(oldbalance), "N2").ToString
        End If
        Label_daterange.Text = "From: " + FormatDateTime(accstartdate, DateFormat.ShortDate).ToString + ControlChars.NewLine + "To: " + FormatDateTime(accstopdate, DateFormat.ShortDate).ToString
        Label_dtow.Text = Class_center.ConvertNum(Math.Abs(oldbalance))
        Button_print.Enabled = True
        DataGridView1.Focus()
    End Sub

    Private Sub Button_select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_select.Click
        ' A blank code becomes 0, and 0 opens the picker whose chosen code and name are written
        ' back before the query. Text that is not numeric makes CDbl throw.
        If Text_N_accountcode.Text.Trim.Length = 0 Then
            Text_N_accountcode.Text = 0
        End If
        If CDbl(Text_N_accountcode.Text) = 0 Then
            Accounts_list.ShowDialog()
            Text_N_accountcode.Text = Accounts_list.selectedaccount
            Text_N_accountname.Text = Accounts_list.selectaccountname
        End If
        Dim sql As String
        Dim connectionString As String = "Data Source=" + Class_center.companydatafile
        sql = "SELECT *  FROM acctrans where internal = @internal"
        Dim sqlcm As SqlCeCommand = New SqlCeCommand
        Dim dbAdapter As SqlCeDataAdapter = New SqlCeDataAdapter
        Dim dbcon As SqlCeConnection = New SqlCeConnection
        dbcon.ConnectionString = connectionString
        sqlcm.Connection = dbcon
        sqlcm.CommandType = CommandType.Text
        dbcon.Open()
        Try
            sqlcm.CommandText = sql
            sqlcm.Parameters.AddWithValue("@internal", CDbl(Text_N_accountcode.Text))
            dbAdapter.SelectCommand = sqlcm
            ' The table is cleared before Fill so rows from an earlier lookup do not pile up.
            DataSet_account_statement.acctrans.Clear()
            dbAdapter.Fill(DataSet_account_statement.acctrans)
        Finally
            dbAdapter.Dispose()
            sqlcm.Dispose()
            dbcon.Close()
            dbcon.Dispose()
        End Try
        ' With no rows, the fields are reset and printing is disabled so the report cannot show
        ' stale data.
        If DataSet_account_statement.acctrans.Rows.Count = 0 Then
            MsgBox("This account has no transaction in general journal")
            Button_print.Enabled = False
            Text_N_accountcode.Text = 0
            Label_daterange.Text = ""
            Label_dtow.Text = ""
            TextBox_balance.Text = ""
            Text_N_accountcode.Focus()
        Else
            calculatebalance()
        End If
    End Sub

    Private Sub Button_print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_print.Click
        acc_statement_report.Show()
    End Sub
End Class
End Namespace
