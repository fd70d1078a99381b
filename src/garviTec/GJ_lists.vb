' Shows the general journal vouchers from the company data file in one grid, and the debit and
' credit lines of the selected voucher in a second grid with totals. Load fills the voucher list
' and, when it is not empty, the lines for the voucher number in Label_voucherno; otherwise it
' shows the no-record panel. Moving through the list updates the reference and date, each repaint
' of the list grid refills the lines and recomputes the totals, and Button1 hands the voucher
' number, date and reference to account_one_reports.
Namespace garviTec
Public Class GJ_lists
    ''' <summary>
    ''' Date of the current voucher, set from column 2 of the list grid when the current row changes
    ''' and passed to the report by Button1.
    ''' </summary>
    Public mydate As Date
    Private Sub GJ_lists_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Val turns a blank or non-numeric voucher label into 0 before the lines are refilled on
        ' each activation.
        Me.AcctransTableAdapter1.FillBy(Me.Report_DataSet_oneGJ.acctrans, Val(Label_voucherno.Text))
    End Sub

    Private Sub GJ_lists_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both table adapters are given this connection string before they fill, and each
        ' connection is open only around its own fill.
        Dim constringupdate As String = "Data Source=" & companydatafile
        Me.AcctransTableAdapter.Connection.Close()
        Me.AcctransTableAdapter.Connection.ConnectionString = constringupdate
        Me.AcctransTableAdapter.Connection.Open()
        Me.AcctransTableAdapter.FillByGJournals(Me.DataSet_acctrans.acctrans)
        Me.AcctransTableAdapter.Connection.Close()
        If Me.DataSet_acctrans.acctrans.Count > 0 Then
            Me.GroupBox_norecord.Visible = False
            Me.GroupBox_norecord.Refresh()
            Me.AcctransTableAdapter1.Connection.Close()
            Me.AcctransTableAdapter1.Connection.ConnectionString = constringupdate
            Me.AcctransTableAdapter1.Connection.Open()
            Me.AcctransTableAdapter1.FillBy(Me.Report_DataSet_oneGJ.acctrans, Me.Label_voucherno.Text)
            Me.AcctransTableAdapter1.Connection.Close()
            Me.DataGridView1.Refresh()
            ' The first voucher became current while the grid had no rows yet: its date and reference
            ' for Print are taken now that its rows are on the grid.
            AcctransBindingSource_CurrentChanged(AcctransBindingSource, EventArgs.Empty)

        Else
            Me.GroupBox_norecord.Visible = True
            Me.GroupBox_norecord.Refresh()
            Me.Button_close_norecord.Focus()
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The report form is filled in through its default instance before Show, so it opens
        ' already holding this voucher's number, date and reference.
        account_one_reports.TextBox1.Text = Me.Label_voucherno.Text
        account_one_reports.Label_date.Text = mydate.ToShortDateString.ToString
        account_one_reports.Label_refno.Text = Me.Label_refno_print.Text
        account_one_reports.Label_comments.Text = "..."
        account_one_reports.Show()
    End Sub

    Private Sub DataGridView1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles DataGridView1.Paint
        ' Totals restart at 0 on every repaint; VB's + with a string and a number adds them as
        ' numbers, so "0" plus 12.5 plus 7.5 gives 20.
        Me.TextBox_total_debit.Text = 0
        Me.TextBox_credit_total.Text = 0
        If IsNothing(Label_voucherno.Text) Or Label_voucherno.Text.Trim = "" Then

        Else
            AcctransTableAdapter1.FillBy(Report_DataSet_oneGJ.acctrans, Label_voucherno.Text)
            Me.DataGridView2.Refresh()
            Me.Label_vno.Text = "Voucher No:" & Me.Label_voucherno.Text.ToString
            ' With more than one row, zero amounts are replaced by DBNull so they show empty, and
            ' nonzero ones are summed, e.g. debits 100 and 0 with credits 0 and 100 give totals of
            ' 100 each. With one row, its values are copied as they are.
            If Me.DataGridView2.Rows.Count > 1 Then
                Dim yy As Integer
                For yy = 0 To DataGridView2.RowCount - 1
                    If IsDBNull(Me.DataGridView2.Rows(yy).Cells(4).Value) = False Then ' normal transaction
                        If Me.DataGridView2.Rows(yy).Cells(4).Value = 0 Then
                            Me.DataGridView2.Rows(yy).Cells(4).Value = DBNull.Value
                        Else
                            Me.TextBox_total_debit.Text += Me.DataGridView2.Rows(yy).Cells(4).Value 'debit

                        End If
                    End If

                    If IsDBNull(Me.DataGridView2.Rows(yy).Cells(5).Value) = False Then ' normal transaction

                        If Me.DataGridView2.Rows(yy).Cells(5).Value = 0 Then
                            Me.DataGridView2.Rows(yy).Cells(5).Value = DBNull.Value
                        Else
                            Me.TextBox_credit_total.Text += Me.DataGridView2.Rows(yy).Cells(5).Value 'credit
                        End If
                    End If
                Next
            Else
                Me.TextBox_total_debit.Text = Me.DataGridView2.Rows(0).Cells(4).Value
                Me.TextBox_credit_total.Text = Me.DataGridView2.Rows(0).Cells(5).Value
            End If

        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_close_norecord.Click
        Me.Close()
    End Sub

    Private Sub AcctransBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctransBindingSource.CurrentChanged

        Me.Label_refno.Text = ""

        If Me.DataGridView1.Rows.Count > 0 Then
            ' Cells are read at the binding source's position, so the grid's row order has to
            ' match the bound list; column 3 holds the reference and column 2 the date.
            Label_refno.Text = "Ref No: " + Me.DataGridView1.Rows(AcctransBindingSource.Position).Cells(3).Value

            Me.Label_refno_print.Text = Me.DataGridView1.Rows(AcctransBindingSource.Position).Cells(3).Value
            Me.mydate = Me.DataGridView1.Rows(AcctransBindingSource.Position).Cells(2).Value
            Label_date.Text = "Date: " + mydate.ToShortDateString.ToString


        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
End Namespace
