' Builds a printable statement for one account from the SQL Server Compact file named by
' companydatafile. openaccount settles on a valid account code, either typed and checked through
' sql_internal2name or picked from the Accounts_list dialog. It then loads that account's acctrans
' rows into DataSet_acctrans_report_001, and calculatebalance adds a running balance and readable
' detail text to each row. Finally it hands parameters to ReportViewer1. Button1 and the Enter key
' in the code box both lead into openaccount, and the acctrans table is shared by Load,
' openaccount and calculatebalance.
Imports System.Data.SqlServerCe
Imports Microsoft.Reporting.WinForms

Namespace garviTec
Public Class acc_statement_report
    ''' <summary>
    ''' Puts the cursor in the code box each time the form comes forward, so a code can be typed at
    ''' once.
    ''' </summary>
    Private Sub acc_statement_report_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Text_N_accountcode.Focus()
    End Sub
    Sub openaccount()
        Do
            ' read the account name and then display Text info 
            If Text_N_accountcode.Text.Trim.Length = 0 Then
                ' A blank code always opens the picker, and its choice is taken without a further
                ' name lookup.
                Accounts_list.accounttypes = 0
                Accounts_list.ShowDialog()
                Text_N_accountcode.Text = Accounts_list.selectedaccount
                Text_N_accountname.Text = "Statement report of: " + Accounts_list.selectaccountname
                Exit Do
            End If
            ' A typed code that resolves to no name is blanked, so the next pass of the loop falls
            ' into the picker above.
            Text_N_accountname.Text = sql_internal2name(Text_N_accountcode.Text)
            If Text_N_accountname.Text.Length > 0 Then Exit Do
            Text_N_accountcode.Text = ""
        Loop
        'generate the report
        ProgressBar_wait.Value = 0
        GroupBox_wait.Visible = True
        ' Everything below runs synchronously on the UI thread, so the wait panel is repainted by
        ' hand to show before the work starts.
        GroupBox_wait.Refresh()
        Dim querry As String
        Dim cs As String = "Data Source=" & companydatafile
        ' The connection is closed first because ADO.NET connections accept a new ConnectionString
        ' only while closed.
        companyTableAdapter.Connection.Close()
        companyTableAdapter.Connection.ConnectionString = cs
        companyTableAdapter.Connection.Open()
        ProgressBar_wait.Value = 10
        companyTableAdapter.Fill(Me.DataSet_Company.company)
        'fill Data source 1
        ProgressBar_wait.Value = 15
        querry = "SELECT *  FROM acctrans where internal = @internal"
        Dim cmd_report As New System.Data.SqlServerCe.SqlCeCommand
        Dim adp_report As New System.Data.SqlServerCe.SqlCeDataAdapter
        Dim con_report As New System.Data.SqlServerCe.SqlCeConnection
        con_report.ConnectionString = cs
        ProgressBar_wait.Value = 25
        cmd_report.Connection = con_report
        cmd_report.CommandType = CommandType.Text
        con_report.Open()
        cmd_report.CommandText = querry
        ' The account code is the internal key and must parse as a decimal here.
        cmd_report.Parameters.AddWithValue("@internal", CDec(Text_N_accountcode.Text))
        adp_report.SelectCommand = cmd_report
        ' The adapter's Fill adds to what is already in the table, so rows from Load or a previous
        ' account are removed first.
        Me.DataSet_acctrans_report_001.acctrans.Clear()
        ProgressBar_wait.Value = 30
        adp_report.Fill(Me.DataSet_acctrans_report_001.acctrans)
        adp_report.Dispose()
        cmd_report.Dispose()
        con_report.Close()
        con_report.Dispose()
        ProgressBar_wait.Value = 40
        ' This early exit also guarantees calculatebalance at least one row, since it reads row 0
        ' unconditionally.
        If Me.DataSet_acctrans_report_001.acctrans.Rows.Count = 0 Then
            GroupBox_wait.Visible = False
            GroupBox_wait.Refresh()
            MsgBox("This account has no transaction in general journal")
            Text_N_accountcode.Text = 0
            Text_N_accountcode.Focus()
            Exit Sub
        End If
        calculatebalance()
        ProgressBar_wait.Value = 50
        Dim reportparameter_1 As New ReportParameter("ACCNo", Text_N_accountcode.Text, True)
        Dim reportparameter_2 As New ReportParameter("CoLogo", True, True)
        ' FromDate and ToDate are both today's date; the closing figure comes separately from
        ' account_balance.
        Dim reportparameter_3 As New ReportParameter("FromDate", Now.Date, True)
        Dim reportparameter_4 As New ReportParameter("ToDate", Now.Date, True)
        Dim balance As Decimal = 0.0
        balance = account_balance(Text_N_accountcode.Text)
        Dim reportparameter_5 As New ReportParameter("Balance", balance, True)
        Dim reportparameter_6 As New ReportParameter("accountname", Text_N_accountname.Text, True)
        ProgressBar_wait.Value = 60
        ReportViewer1.LocalReport.SetParameters(reportparameter_1)
        ReportViewer1.LocalReport.SetParameters(reportparameter_2)
        ReportViewer1.LocalReport.SetParameters(reportparameter_5)
        ReportViewer1.LocalReport.SetParameters(reportparameter_3)
        ReportViewer1.LocalReport.SetParameters(reportparameter_4)
        ReportViewer1.LocalReport.SetParameters(reportparameter_6)
        ReportViewer1.LocalReport.EnableExternalImages = True
        ProgressBar_wait.Value = 85
        GroupBox_wait.Visible = False
        GroupBox_wait.Refresh()
        ReportViewer1.Visible = True
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Accounts_list.TextBox1.Text = ""
        Accounts_list.accounttypes = 0
        Accounts_list.TreeView_accounts.ExpandAll()
        Text_N_accountcode.Text = ""
        openaccount()
    End Sub
    Sub calculatebalance()
        ' Row order is the order the query returned, and the running balance follows that order.
        Dim aa As Integer = DataSet_acctrans_report_001.acctrans.Rows.Count - 1
        Dim dfirst As Date = DataSet_acctrans_report_001.acctrans(0)._DATE
        Dim dend As Date = DataSet_acctrans_report_001.acctrans(aa)._DATE
        Dim lastbalance As Decimal = 0.0
        ' Running balance is debits minus credits accumulated down the rows; for example, debit
        ' 100 then credit 30 gives balances 100 and 70.
        For i = 0 To DataSet_acctrans_report_001.acctrans.Rows.Count - 1
            ' A missing credit (GJEntry stores the empty side of a line as null) skips the
            ' subtraction; a typed row's own null test reads it without throwing.
            On Error GoTo L0
            If Not DataSet_acctrans_report_001.acctrans(i).IscreditaNull Then lastbalance = lastbalance - DataSet_acctrans_report_001.acctrans(i).credita
' A missing debit likewise leaves the balance unchanged.
L0:         On Error GoTo -1
            On Error GoTo L1
            If Not DataSet_acctrans_report_001.acctrans(i).IsdebitNull Then lastbalance = lastbalance + DataSet_acctrans_report_001.acctrans(i).debit
L1:         On Error GoTo -1
            DataSet_acctrans_report_001.acctrans(i).balance = lastbalance
            ' Error trapping is switched off from here, so failures in the detail text propagate
            ' to the caller.
            On Error GoTo 0
            ' A null RPDETAILS becomes "-", which survives only when TYPE is none of the four
            ' codes below.
            If DataSet_acctrans_report_001.acctrans(i).IsRPDETAILSNull Then DataSet_acctrans_report_001.acctrans(i).RPDETAILS = "-"
            ' For the four known types the prefix and NUMBER replace any stored RPDETAILS.
            If DataSet_acctrans_report_001.acctrans(i).TYPE = "CH" Then DataSet_acctrans_report_001.acctrans(i).RPDETAILS = "Expense Entry:" & DataSet_acctrans_report_001.acctrans(i).NUMBER.ToString
            If DataSet_acctrans_report_001.acctrans(i).TYPE = "GJ" Then DataSet_acctrans_report_001.acctrans(i).RPDETAILS = "Journal Entry:" & DataSet_acctrans_report_001.acctrans(i).NUMBER.ToString
            If DataSet_acctrans_report_001.acctrans(i).TYPE = "CO" Then DataSet_acctrans_report_001.acctrans(i).RPDETAILS = "Cash payment:" & DataSet_acctrans_report_001.acctrans(i).NUMBER.ToString
            If DataSet_acctrans_report_001.acctrans(i).TYPE = "CI" Then DataSet_acctrans_report_001.acctrans(i).RPDETAILS = "Cash Receipt: " & DataSet_acctrans_report_001.acctrans(i).NUMBER.ToString
            ' DETAILS is trimmed and appended after a space; TYPE "GJ", NUMBER 12 and DETAILS
            ' "Rent " give "Journal Entry:12 Rent".
            DataSet_acctrans_report_001.acctrans(i).RPDETAILS = DataSet_acctrans_report_001.acctrans(i).RPDETAILS & " " & DataSet_acctrans_report_001.acctrans(i).DETAILS.Trim
        Next
    End Sub

    Private Sub Text_N_accountcode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_N_accountcode.KeyPress
        ' Chr(13) is the Enter key.
        If e.KeyChar = Chr(13) Then
            Accounts_list.accounttypes = 0
            Accounts_list.TreeView_accounts.ExpandAll()
            ' A code starting with a letter is treated as a name search: the text is passed to the
            ' picker's search and the code box is emptied, so openaccount opens the picker already
            ' filtered.
            If Text_N_accountcode.Text.Length > 0 AndAlso Char.IsLetter(Text_N_accountcode.Text.ToString.Substring(0, 1)) Then
                Accounts_list.TextBox1.Text = Text_N_accountcode.Text
                Accounts_list.find_expand_account(Text_N_accountcode.Text)
                Text_N_accountcode.Text = ""
            End If
            openaccount()
        End If
    End Sub

    Private Sub Text_N_accountcode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text_N_accountcode.TextChanged

    End Sub

    ''' <summary>
    ''' Points both table adapters at the current company file before their first fill, so the
    ''' designer's connection strings are replaced.
    ''' </summary>
    Private Sub acc_statement_report_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cs As String = "Data Source=" & companydatafile
        If Not IsNothing(cs) Then
            companyTableAdapter.Connection.Close()
            companyTableAdapter.Connection.ConnectionString = cs
            companyTableAdapter.Connection.Open()
            acctransTableAdapter.Connection.Close()
            acctransTableAdapter.Connection.ConnectionString = cs
            acctransTableAdapter.Connection.Open()
        End If
        Accounts_list.accounttypes = 0
        companyTableAdapter.Fill(Me.DataSet_Company.company)
        acctransTableAdapter.Fill(Me.DataSet_acctrans_report_001.acctrans)
        ReportViewer1.RefreshReport()
    End Sub
End Class
End Namespace
