' A journal voucher entry form whose rows are bound through AcctransBindingSource to the acctrans
' table of the company data file and edited in DataGridView1. The grid columns are: account code
' in 1, account name in 2, details in 3, debit in 4, credit in 5 and a delete cell in 6, while
' newrowadd copies the header fields into columns 7 to 12. calculatebalances sums the amount
' columns into the total and balance text boxes, and Save reads those boxes before flagging rows
' posted and writing them through the table adapter. Key handlers move focus from the date to the
' reference, then the comments, then the grid, where Enter steps across cells and adds rows.
' Button_new_Click is the shared reset after both posting and temporary saving; its sender decides
' whether unposted rows are deleted.
Namespace garviTec
Public Class GJEntry
    'declare glbal
    Public leaveedit As Boolean
    
    Private Sub GJEntry_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        Me.DateTimePicker1.Focus()


    End Sub

    Private Sub GJEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim CONNSTR As String
        leaveedit = False

        ' companydatafile is a global path; the adapter is pointed at it here, before any fill.
        CONNSTR = "Data Source=" & companydatafile

        ' Accounts_list gets accounttypes 0 here, the same value the grid's Enter handler sets
        ' before showing it as a dialog.
        Accounts_list.accounttypes = 0
        Accounts_list.Refresh()

        'delete
        sql_cmd_datafile("delete from accounts where internal is NULL OR name is null OR code is null ;")

        ' The connection is closed before its string changes, because ADO.NET connections reject a
        ' connection string change while open.
        Me.AcctransTableAdapter.Connection.Close()

        Me.AcctransTableAdapter.Connection.ConnectionString = CONNSTR

        Me.AcctransTableAdapter.Connection.Open()


        ' Only unposted rows are loaded, so a voucher saved temporarily reappears here, with its
        ' number, date, comment and reference from its first row (the columns newrowadd copies
        ' them to) and its balances.
        If Me.AcctransTableAdapter.FillByUnPosted(Me.DataSet_acctrans.acctrans) > 0 Then
            TextBox_internalno.Text = DataGridView1(8, 0).Value
            DateTimePicker1.Value = DataGridView1(7, 0).Value
            TextBox_RefNo.Text = DataGridView1(12, 0).Value.ToString
            TextBox_Comments.Text = DataGridView1(9, 0).Value.ToString
            calculatebalances()
        Else
            ' With no unposted rows, the voucher number is one past the last acctrans number, for
            ' example 57 gives 58.
            TextBox_internalno.Text = sql_lastdigit_datafile("acctrans", "number") + 1
        End If

        Dim x As New shamsi
        ' The long shamsi form is shown only at load; later date changes write the short form.
        TextBox1.Text = x(shamsi.DateFormat.LongDate, DateTimePicker1.Value)

        ' rtol is a global flag that switches the form and grid headers to right-to-left Persian.
        If rtol Then
            rtoleft()
        Else
        End If

        DateTimePicker1.Focus()


    End Sub

    ''' <summary>
    ''' Renumbers only; rows, comments and reference are left as they are.
    ''' </summary>
    Sub NewGJ()

        TextBox_internalno.Text = sql_lastdigit_datafile("acctrans", "number") + 1

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_save.Click
        If AcctransBindingSource.Count = 0 Then
            MsgBox("Please add rows of voucher first !")
            Exit Sub
        End If

        ' The balance boxes hold the values of the last calculatebalances call and are not
        ' recomputed here; VB converts the text for the numeric compare.
        If TextBox_balance_credit.Text > 0 Then
            MsgBox("Out of balance journal could not be saved" _
                   & vbCr & "Journal is out of balance in Credit column as: " & TextBox_balance_credit.Text.ToString() _
                   & vbCr & "Please add new row in Debit with amount:" & TextBox_balance_credit.Text.ToString())
            Exit Sub
        End If
        If TextBox_balance_debit.Text > 0 Then
            MsgBox("Out of balance journal could not be saved" & vbCr _
                   & "Journal is out of balance in Debit column as: " & TextBox_balance_debit.Text.ToString() _
                   & vbCr & "Please add new row in Credit with amount:" & TextBox_balance_debit.Text.ToString())
            Exit Sub
        End If

        If MessageBox.Show("Are you sure to save and post this voucher?", _
                           "", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

            Dim I As Integer = 0
            ' Counts grid rows, which the ListChanged handler keeps from running one past the data
            ' rows.
            Dim n = DataGridView1.Rows.Count - 1
            Do Until I > n

                ' Column 10 is the bound "posted" column. Every row is flagged as posted before
                ' Update, because the New Voucher step that follows deletes this voucher's rows with
                ' posted = 0 from the data file.
                DataGridView1(10, I).Value = 1
                I += 1
            Loop
            ' The row the cursor is on stays in edit after its flag is set, and Update passes over a
            ' row in edit; a stored row's edit is ended here (a new blank last row stays out).
            If Not CType(AcctransBindingSource.Current, DataRowView).IsNew Then AcctransBindingSource.EndEdit()

            ' Update sends every added or changed row of the table, so all rows of this voucher
            ' are written in one call.
            Me.AcctransTableAdapter.Update(Me.DataSet_acctrans.acctrans)

            MsgBox("Journal number:" & TextBox_internalno.Text & " Has been saved")

            ' The sender passed is not Button_SaveUnposted, so the reset takes its deleting path
            ' before clearing and renumbering.
            Button_new_Click(e, e)
        End If
    End Sub

    Private Sub DateTimePicker1_KeyPress(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DateTimePicker1.KeyPress


        ' Enter moves from the date to the reference box; the next handler continues from there to
        ' the comments.
        If e.KeyChar = Chr(13) Then
            TextBox_RefNo.Focus()
        End If

    End Sub

    Private Sub DataGridView1_BorderStyleChanged(ByVal sender As Object,
                                                 ByVal e As System.EventArgs) _
                                                 Handles DataGridView1.BorderStyleChanged

    End Sub

    ''' <summary>
    ''' Starting to edit one amount column blanks the other, so the row being edited carries either
    ''' a debit or a credit.
    ''' </summary>
    Private Sub DataGridView1_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView1.CellBeginEdit

        If e.ColumnIndex = 5 Then
            ' When editing the credit column
            DataGridView1(4, e.RowIndex).Value = DBNull.Value
        End If
        If e.ColumnIndex = 4 Then
            DataGridView1(5, e.RowIndex).Value = DBNull.Value
        End If
    End Sub

    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        ' The account name is looked up from the typed code, which CDec must be able to read as a
        ' number.
        If e.ColumnIndex = 1 AndAlso DataGridView1(e.ColumnIndex, e.RowIndex).Value.ToString.Length > 0 Then
            DataGridView1(2, e.RowIndex).Value = sql_internal2name(CDec(DataGridView1(e.ColumnIndex, e.RowIndex).Value))
        End If
        ' A zero typed as debit or credit becomes DBNull, so the new-row checks treat it as empty
        ' and it shows blank.
        If e.ColumnIndex = 4 And Not IsDBNull(DataGridView1(4, e.RowIndex).Value) Then
            If Decimal.Parse(DataGridView1(4, e.RowIndex).Value) = 0 Then
                DataGridView1(4, e.RowIndex).Value = DBNull.Value
            End If
        End If
        If e.ColumnIndex = 5 And Not IsDBNull(DataGridView1(5, e.RowIndex).Value) Then
            If Decimal.Parse(DataGridView1(5, e.RowIndex).Value) = 0 Then
                DataGridView1(5, e.RowIndex).Value = DBNull.Value
            End If
        End If

    End Sub

    Private Sub DataGridView1_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellLeave
        ' Clearing the voucher makes Mono's grid leave its current cell before it drops its rows;
        ' with no row left there is no last row to read (throwing here would keep the old rows).
        If AcctransBindingSource.Count = 0 Then Exit Sub
        ' This works on the last row, not on e.RowIndex, because entry always happens on the
        ' newest row.
        If e.ColumnIndex = 1 AndAlso DataGridView1(1, AcctransBindingSource.Count - 1).Value.ToString.Length > 0 Then
            DataGridView1(2, AcctransBindingSource.Count - 1).Value = sql_internal2name(CDec(DataGridView1(1, AcctransBindingSource.Count - 1).Value))
        End If

        If e.ColumnIndex = 4 Or e.ColumnIndex = 5 Then
            calculatebalances()
        End If


        ' While the cursor is on the last row and that row holds an amount, a blank row is
        ' appended so entry can go on.
        If (Not IsDBNull(DataGridView1(4, AcctransBindingSource.Count - 1).Value) Or Not IsDBNull(DataGridView1(5, AcctransBindingSource.Count - 1).Value)) AndAlso DataGridView1.CurrentCell.RowIndex = AcctransBindingSource.Count - 1 Then
            newrowadd()
        End If


    End Sub

    Public Sub rtoleft()
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DataGridView1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SortnoDataGridViewTextBoxColumn1.HeaderText = "ردیف"
        Me.INTERNALDataGridViewTextBoxColumn1.HeaderText = "کد حساب"
        Me.AccnameDataGridViewTextBoxColumn1.HeaderText = "نام حساب"
        Me.DETAILSDataGridViewTextBoxColumn1.HeaderText = "توضیحات"
        Me.CreditaDataGridViewTextBoxColumn1.HeaderText = "بستانکار"
        Me.DebitDataGridViewTextBoxColumn1.HeaderText = "بدهکار"
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        Dim x As New shamsi
        ' The date box is refreshed on each change; the short form is used here, unlike the long
        ' form at load.
        TextBox1.Text = x(shamsi.DateFormat.ShortDate, DateTimePicker1.Value)
    End Sub

    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        newrowadd()

    End Sub


    ''' <summary>
    ''' Appends a row and fills it. Column 0 gets its position, for example 3 for the third row, and
    ''' the account gets 0. Both amounts start as DBNull, posted is 0 and the type is "GJ". The
    ''' date, number, comments and reference are copied from the header at this moment, so later
    ''' header edits do not reach rows already added.
    ''' </summary>
    Sub newrowadd()

        AcctransBindingSource.AddNew()

        
        DataGridView1(0, AcctransBindingSource.Count - 1).Value = AcctransBindingSource.Count
        DataGridView1(1, AcctransBindingSource.Count - 1).Value = 0
        DataGridView1(2, AcctransBindingSource.Count - 1).Value = ""
        DataGridView1(3, AcctransBindingSource.Count - 1).Value = ""
        DataGridView1(4, AcctransBindingSource.Count - 1).Value = DBNull.Value
        DataGridView1(5, AcctransBindingSource.Count - 1).Value = DBNull.Value
        DataGridView1(7, AcctransBindingSource.Count - 1).Value = DateTimePicker1.Value
        DataGridView1(8, AcctransBindingSource.Count - 1).Value = TextBox_internalno.Text
        DataGridView1(9, AcctransBindingSource.Count - 1).Value = TextBox_Comments.Text
        DataGridView1(10, AcctransBindingSource.Count - 1).Value = 0
        DataGridView1(11, AcctransBindingSource.Count - 1).Value = "GJ"
        DataGridView1(12, AcctransBindingSource.Count - 1).Value = TextBox_RefNo.Text


        ' The cursor lands on the account cell holding 0, so an Enter there opens the account
        ' picker.
        DataGridView1.CurrentCell = DataGridView1(1, AcctransBindingSource.Count - 1)
        cleanZero()
        DataGridView1.Refresh()
        DataGridView1.Focus()

    End Sub


    ''' <summary>
    ''' Turns every zero debit or credit in all grid rows into DBNull, matching what CellEndEdit
    ''' does for a single cell.
    ''' </summary>
    Sub cleanZero()
        Dim I As Integer = 0
        Dim n = DataGridView1.Rows.Count - 1

        Do Until I > n
            If Not IsDBNull(DataGridView1(4, I).Value) Then
                If DataGridView1(4, I).Value = 0 Then
                    DataGridView1(4, I).Value = DBNull.Value
                End If
            End If
            If Not IsDBNull(DataGridView1(5, I).Value) Then
                If DataGridView1(5, I).Value = 0 Then
                    DataGridView1(5, I).Value = DBNull.Value
                End If
            End If

            I += 1
        Loop
    End Sub

    ''' <summary>
    ''' Handles both the form and the reference box: Enter goes on to comments, Escape goes back to
    ''' the date.
    ''' </summary>
    Private Sub GJEntry_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress, TextBox_RefNo.KeyPress
        If e.KeyChar = Chr(13) Then
            TextBox_Comments.Focus()
        End If
        If e.KeyChar = Chr(27) Then
            DateTimePicker1.Focus()
        End If

    End Sub

    Private Sub Button_journalList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_journalList.Click
        If sql_exists_voucher_in_table() Then
            GJ_lists.Show()
        Else
            MessageBox.Show("There is no posted voucher", _
                    "Vouchers in Journal Entries", MessageBoxButtons.OK, _
                    MessageBoxIcon.Information)
            ' The form is reset only while it holds no row, so a voucher being entered stays.
            If AcctransBindingSource.Count = 0 Then Button_new_Click(e, e)
        End If
    End Sub

    ''' <summary>
    ''' Escape goes back to the reference box. With an empty comment, one Enter adds a row;
    ''' otherwise a second Enter in a row adds it.
    ''' </summary>
    Private Sub TextBox_Comments_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Comments.KeyPress
        If e.KeyChar = Chr(27) Then
            TextBox_RefNo.Focus()

        End If

        If e.KeyChar <> Chr(13) Then
            leaveedit = False
        End If

        If e.KeyChar = Chr(13) Then

            If TextBox_Comments.Text.Trim.Length = 0 Then
                Button1_Click_2(e, e)
            End If

            If leaveedit Then
                Button1_Click_2(e, e)
            End If

            leaveedit = True

        End If

    End Sub

    Private Sub GJEntry_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown

        DateTimePicker1.Focus()


    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        calculatebalances()

        ' Column 6 is the delete cell; a header click has RowIndex -1 and is passed over.
        If e.ColumnIndex = 6 AndAlso e.RowIndex >= 0 Then
            If MessageBox.Show("Delete row " & DataGridView1(0, e.RowIndex).Value.ToString & " ?", "Delete row", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                AcctransBindingSource.RemoveCurrent()

                DataGridView1.Refresh()
                calculatebalances()

                ' Renumbers after a delete, so removing row 2 of 4 leaves 1, 2, 3.
                sortrows()
                DataGridView1.Refresh()
                ' After a delete, the cursor moves to the account cell of the last row, if one is left.
                If AcctransBindingSource.Count > 0 Then
                    DataGridView1.CurrentCell = DataGridView1(1, AcctransBindingSource.Count - 1)
                End If

                DataGridView1.Focus()
            End If


        End If

    End Sub
    ''' <summary>
    ''' Writes 1 to Count into column 0 for every bound row.
    ''' </summary>
    Public Sub sortrows()

        Dim I As Integer = 0
        Dim n = AcctransBindingSource.Count - 1

        Do Until I > n
            DataGridView1(0, I).Value = I + 1
            I += 1
        Loop
    End Sub
    Private Sub Button_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_new.Click

        ' This removes the unposted rows stored under the voucher number shown, not those of another
        ' voucher saved temporarily; after Save temporarly it only clears and renumbers the form,
        ' keeping the rows just saved.
        If sender IsNot Button_SaveUnposted Then sql_cmd_datafile("delete from acctrans where (posted = 0) and (number = @number) ;", CInt(TextBox_internalno.Text))
        ' Clear drops rows without marking them deleted, so nothing is removed from the file by
        ' this step.
        Me.DataSet_acctrans.acctrans.Clear()

        ' The number is computed after the delete, so if the deleted voucher held the highest
        ' number, that number is reused; for example, with 57 posted and unposted 58 deleted, 58
        ' comes back.
        TextBox_internalno.Text = sql_lastdigit_datafile("acctrans", "number") + 1
        DataGridView1.Refresh()

        TextBox_Comments.Text = ""
        TextBox_RefNo.Text = ""
        ' With no rows, this resets every total and balance box to 0.
        calculatebalances()
        DateTimePicker1.Focus()
    End Sub

    ''' <summary>
    ''' Rows go to the file with posted still 0 as newrowadd set it, so Load's FillByUnPosted brings
    ''' them back later.
    ''' </summary>
    Private Sub Button_SaveUnposted_Click(sender As System.Object, e As System.EventArgs) Handles Button_SaveUnposted.Click

        Me.AcctransTableAdapter.Update(Me.DataSet_acctrans.acctrans)
        Me.DataSet_acctrans.acctrans.Clear()

        MessageBox.Show("Journal number:" & TextBox_internalno.Text & " Unposted Has been saved", _
                        "Temporarly saving", MessageBoxButtons.OK, _
                        MessageBoxIcon.Information)

        ' Passing Button_SaveUnposted as sender makes the reset skip deleting the rows just
        ' written.
        Button_new_Click(Button_SaveUnposted, e)
    End Sub

    ''' <summary>
    ''' Sums column 4 into total debit and column 5 into total credit, with VB converting between
    ''' text and numbers. The difference goes to balance_credit when debit is larger and to
    ''' balance_debit otherwise. For example, debit 100 and credit 60 give balance_credit 40 and
    ''' balance_debit 0; equal totals leave both at 0, the only state Save accepts.
    ''' </summary>
    Sub calculatebalances()
        'total debit
        TextBox_total_debit.Text = 0
        TextBox_total_credit.Text = 0
        TextBox_balance_credit.Text = 0
        TextBox_balance_debit.Text = 0
        Dim i As Integer
        For i = 0 To AcctransBindingSource.Count - 1
            TextBox_total_debit.Text = TextBox_total_debit.Text + DataGridView1(4, i).Value
            TextBox_total_credit.Text = TextBox_total_credit.Text + DataGridView1(5, i).Value
        Next

        'balance
        TextBox_balance_credit.Text = 0
        TextBox_balance_debit.Text = 0
        ' CDbl makes this a numeric compare; a text compare would put "9" above "10".
        If CDbl(TextBox_total_debit.Text) > CDbl(TextBox_total_credit.Text) Then
            TextBox_balance_credit.Text = TextBox_total_debit.Text - TextBox_total_credit.Text

        Else
            TextBox_balance_debit.Text = TextBox_total_credit.Text - TextBox_total_debit.Text

        End If


    End Sub

    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        
        calculatebalances()
        ' Chr(46) is the period key; in the account column it offers to delete the current row.
        If e.KeyChar = Chr(46) Then
            If DataGridView1.CurrentCell.ColumnIndex = 1 Then
                If MsgBox("Delete row?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    AcctransBindingSource.RemoveCurrent()
                End If
            End If
        End If
        If e.KeyChar = Chr(13) Then

            If DataGridView1.CurrentCell.ColumnIndex = 0 Then
                SendKeys.Send("{tab}")
            End If
            If DataGridView1.CurrentCell.ColumnIndex = 1 Then
                ' These checks read the last row, not the current one. An empty account opens the
                ' picker, then the balance is offered as the new row's amount. For example, after
                ' a 100 debit with no credit, balance_credit is 100, so the row gets a credit of
                ' 100.
                If DataGridView1(1, AcctransBindingSource.Count - 1).Value = 0 Or DataGridView1(1, AcctransBindingSource.Count - 1).Value.ToString.Trim.Length = 0 Then
                    Accounts_list.TextBox1.Text = ""
                    Accounts_list.accounttypes = 0
                    Accounts_list.ShowDialog()
                    DataGridView1(1, AcctransBindingSource.Count - 1).Value = Accounts_list.selectedaccount
                    DataGridView1(2, AcctransBindingSource.Count - 1).Value = Accounts_list.selectaccountname
                    If TextBox_balance_credit.Text > 0 Then
                        DataGridView1(5, AcctransBindingSource.Count - 1).Value = TextBox_balance_credit.Text
                    End If
                    If TextBox_balance_debit.Text > 0 Then
                        DataGridView1(4, AcctransBindingSource.Count - 1).Value = TextBox_balance_debit.Text
                    End If

                End If
                ' Two tabs pass over the name column to the details column.
                SendKeys.Send("{tab}")
                SendKeys.Send("{tab}")


            End If
            If DataGridView1.CurrentCell.ColumnIndex = 2 Then
                SendKeys.Send("{tab}")


            End If

            
            If DataGridView1.CurrentCell.ColumnIndex = 3 Then
                SendKeys.Send("{tab}")


            End If
            ' Enter on a debit goes back to the account cell if the account is null. If the last
            ' row has a debit, its credit is cleared and a row is added; otherwise the cursor tabs
            ' on to credit.
            If DataGridView1.CurrentCell.ColumnIndex = 4 Then
                'debit column
                If IsDBNull(DataGridView1(1, DataGridView1.CurrentCell.RowIndex).Value) Then
                    DataGridView1.CurrentCell = DataGridView1(1, DataGridView1.CurrentCell.RowIndex)
                Else
                    If Not IsDBNull(DataGridView1(4, AcctransBindingSource.Count - 1).Value) Then
                        DataGridView1(5, AcctransBindingSource.Count - 1).Value = DBNull.Value
                        newrowadd()
                    Else
                        SendKeys.Send("{tab}")

                    End If


                End If

                
            End If

            ' Enter on a credit goes back to the account cell if the account is empty or both
            ' amounts are empty. A credit clears the debit and adds a row; with neither, the
            ' cursor moves to the debit cell.
            If DataGridView1.CurrentCell.ColumnIndex = 5 Then

                If IsDBNull(DataGridView1(1, DataGridView1.CurrentCell.RowIndex).Value) Then
                    DataGridView1.CurrentCell = DataGridView1(1, DataGridView1.CurrentCell.RowIndex)
                    Exit Sub
                End If

                If IsDBNull(DataGridView1(5, AcctransBindingSource.Count - 1).Value) And IsDBNull(DataGridView1(4, AcctransBindingSource.Count - 1).Value) Then
                    DataGridView1.CurrentCell = DataGridView1(1, DataGridView1.CurrentCell.RowIndex)
                    Exit Sub
                End If

                If Not IsDBNull(DataGridView1(5, AcctransBindingSource.Count - 1).Value) Then
                    DataGridView1(4, AcctransBindingSource.Count - 1).Value = DBNull.Value
                    newrowadd()
                Else
                    DataGridView1.CurrentCell = DataGridView1(4, AcctransBindingSource.Count - 1)

                End If


            End If


        End If
    End Sub

    Private Sub GJEntry_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' When a new row is committed, the DataView raises ItemAdded for it a second time. .NET's grid
    ''' ignores the repeat; Mono's appends a grid row with no data row behind it (always the last),
    ''' which the loops over DataGridView1.Rows then meet. That extra grid row is dropped here.
    ''' </summary>
    Private Sub AcctransBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles AcctransBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso DataGridView1.Rows.Count > AcctransBindingSource.Count Then
            DataGridView1.Rows.RemoveAt(DataGridView1.Rows.Count - 1)
        End If
    End Sub
End Class
End Namespace
