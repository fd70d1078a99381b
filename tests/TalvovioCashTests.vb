Imports Xunit
Imports talvovio

Namespace Tests

    ' talvovio's cash and expense vouchers, chart of accounts and gold test through the forms' own handlers, on a book made as TalvovioFormsTests makes it.
    Public Class TalvovioCashTests

        ' One voucher line as a user enters it: New Row, the account number typed into its cell, then the
        ' other cells.
        Private Shared Sub AddLine(ByVal addRow As Button, ByVal g As DataGridView, ByVal accountColumn As Integer, ByVal account As Integer, ByVal text As String, ByVal amount As Decimal)
            ' Relies on the New Row click leaving the new row's account cell in edit mode. If it
            ' does not, EditingControl is Nothing and the next write throws.
            addRow.PerformClick()
            ' The added line is taken to be the grid's last row. For example, after the third
            ' click Count is 3 and r is 2.
            Dim r As Integer = g.Rows.Count - 1
            ' The number is typed into the open editor, not written to the cell value, so EndEdit
            ' commits it through the grid's own edit path. That path is where the form fills the
            ' account name that the first test asserts.
            g.EditingControl.Text = account.ToString()
            g.EndEdit()
            ' The text and amount sit two and three columns past the account column. They are set
            ' as plain cell values, with no editor opened.
            g(accountColumn + 2, r).Value = text
            g(accountColumn + 3, r).Value = amount
        End Sub

        ' The lines of voucher v as written to the book.
        Private Shared Function Lines(ByVal v As Integer) As DataSet_journal.voucher_dtlsDataTable
            ' A fresh table each call, so the rows returned hold only voucher v.
            Dim t As New DataSet_journal.voucher_dtlsDataTable()
            Dim a As New DataSet_journalTableAdapters.voucher_dtlsTableAdapter()
            ' Points the adapter at the book the test has just made, instead of whatever
            ' connection the adapter holds by default.
            a.Connection.ConnectionString = Class_center.ActiveDBConnection()
            ' The tests compare accountID, debit and sortno arrays position by position, so they
            ' rely on the order this query returns the lines in.
            a.FillByVoucherID(t, v)
            Return t
        End Function

        <Fact>
        Public Sub Expense_voucher_pays_each_line_from_cash_and_is_listed()
            ' A fresh book, so the first voucher posted below is read back as voucher 1.
            TalvovioFormsTests.NewBook()
            Using f As New Form_paidCharges()
                f.Show()
                f.tx_voucherID.Text = "EX-1"
                AddLine(f.Bt_AddRow, f.DataGridView1, f._Column_AccountID.Index, 70000, "lift", 25D)
                ' The account name has already been filled from the typed number by the time the
                ' edit is committed.
                Assert.Equal("Elevator monthly expense", f.DataGridView1(f._Column_AccountName.Index, 0).Value)
                AddLine(f.Bt_AddRow, f.DataGridView1, f._Column_AccountID.Index, 72000, "soap", 10.5D)
                ' A third line taken out again with its x cell: the grid leaves the removed row's cell.
                AddLine(f.Bt_AddRow, f.DataGridView1, f._Column_AccountID.Index, 72000, "extra", 3D)
                ' Moves the grid's current cell onto the third row's delete cell before the click
                ' is raised.
                f.DataGridView1.CurrentCell = f.DataGridView1(f._Column_delete.Index, 2)
                ' OnCellContentClick is not public, so reflection invokes it to raise
                ' CellContentClick as a real click on the delete column would.
                GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DataGridView1, {New DataGridViewCellEventArgs(f._Column_delete.Index, 2)})
                ' Only the lift and soap lines are left.
                Assert.Equal(2, f.DataGridView1.Rows.Count)
                ' The total is recomputed on request: 25 + 10.5 = 35.5, with the removed 3 left
                ' out.
                f.calculat_total()
                Assert.Equal("35.5", f.TextBox_total.Text)
                ' Answering runs the click and answers the message boxes the post opens.
                Answering(Sub() f.BT_post.PerformClick())
                ' A successful post empties the grid for the next voucher.
                Assert.Equal(0, f.DataGridView1.Rows.Count)
                Dim l = Lines(1)
                ' Each entered line is written as a pair, so two lines give four rows.
                Assert.Equal(4, l.Count)
                ' Each expense account is followed by cash account 10000, the same one the chart
                ' test names Petty Cash.
                Assert.Equal({70000, 10000, 72000, 10000}, l.Select(Function(x) x.accountID).ToArray())
                ' The expense rows carry the debit and the cash rows carry none.
                Assert.Equal({25D, 0D, 10.5D, 0D}, l.Select(Function(x) x.debit).ToArray())
                ' Each cash row credits the amount its expense row debited, so debits and credits
                ' both total 35.5.
                Assert.Equal({0D, 25D, 0D, 10.5D}, l.Select(Function(x) x.credit).ToArray())
                ' Each line of the voucher has a sort number of its own.
                Assert.Equal({1, 2, 3, 4}, l.Select(Function(x) x.sortno).ToArray())
                ' Listing fills the form's voucher_hdr; Single also proves that exactly one header
                ' was written for the two lines.
                f.Button_list.PerformClick()
                Assert.Equal("EX-1", f.DataSet_journal.voucher_hdr.Single().RefID)
            End Using
        End Sub

        <Fact>
        Public Sub Cash_payment_is_listed_among_cash_payments()
            TalvovioFormsTests.NewBook()
            Using f As New Form_PaidCash()
                f.Show()
                f.tx_voucherID.Text = "CP-1"
                ' One line paid to account 20000 for 40.
                AddLine(f.Bt_AddRow, f.DataGridView1, f._Column_AccountID.Index, 20000, "invoice 9", 40D)
                Answering(Sub() f.BT_post.PerformClick())
                ' The one entered line becomes two rows: the entered account is debited 40 and the
                ' second row has no debit.
                Assert.Equal({40D, 0D}, Lines(1).Select(Function(x) x.debit).ToArray())
                f.Button_list.PerformClick()
                Dim h = f.DataSet_journal.voucher_hdr.Single()
                Assert.Equal("CP-1", h.RefID)
                ' The header's type is what puts this voucher in the cash payments list.
                Assert.Equal(Class_vouchers.VoucherType_Cash_payment, h.VoucherType)
            End Using
        End Sub

        ' Runs act while each message box it opens is answered No (OK where it has no No), as a user
        ' who changes their mind; after 60 s a box still open is closed and the test fails.
        Private Shared Sub AnsweringNo(ByVal act As Action)
            ' top is the box seen on the last tick and since is when it appeared. until is the 60
            ' s deadline, and late records that any box had to be closed.
            Dim top As Form = Nothing, since As Date, until As Date = Now.AddSeconds(60), late As Boolean
            ' A forms Timer ticks on the UI thread, so it keeps firing inside the message loop of
            ' a modal box that act is blocked on.
            Using t As New Timer With {.Interval = 50}
                AddHandler t.Tick, Sub()
                                       ' A box is found by its type name among the visible open
                                       ' forms, and the last one found is taken as the box on top.
                                       Dim w As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Visible AndAlso x.GetType().Name = "MessageBoxForm")
                                       ' A newly seen box, or a box that has just closed, restarts
                                       ' the wait. A box is therefore clicked only after it has
                                       ' stayed on top for 300 ms.
                                       If w IsNot top Then top = w : since = Now : Return
                                       If w Is Nothing OrElse Now < since.AddMilliseconds(300) Then Return
                                       ' Pushes since far ahead so later ticks do not click the
                                       ' same box again. One day is taken off so that
                                       ' since.AddMilliseconds(300) does not overflow past
                                       ' Date.MaxValue.
                                       since = Date.MaxValue.AddDays(-1)
                                       ' False sorts before True, so a No button comes first. OK
                                       ' is taken only when the box has no No.
                                       Dim b As Button = w.Controls.OfType(Of Button)().OrderBy(Function(x) x.Text <> "No").FirstOrDefault(Function(x) x.Text = "No" OrElse x.Text = "OK")
                                       ' Once set, late stays set. It is set by passing the
                                       ' deadline or by finding neither No nor OK.
                                       late = late OrElse Now > until OrElse b Is Nothing
                                       ' BeginInvoke posts the click or close so that it runs
                                       ' after this tick handler returns, inside the box's own
                                       ' loop.
                                       If late Then w.BeginInvoke(New Action(AddressOf w.Close)) Else w.BeginInvoke(New Action(AddressOf b.PerformClick))
                                   End Sub
                t.Start()
                act()
            End Using
            ' Fails the test after act returns if any box had to be closed rather than answered.
            Assert.False(late, "a message box was left unanswered")
        End Sub

        <Fact>
        Public Sub Cash_payment_of_two_lines_numbers_each_line_once_and_a_delete_answered_No_keeps_it()
            TalvovioFormsTests.NewBook()
            Using f As New Form_PaidCash()
                f.Show()
                ' No voucher number is typed here, unlike the other payment test.
                AddLine(f.Bt_AddRow, f.DataGridView1, f._Column_AccountID.Index, 20000, "rent", 40D)
                AddLine(f.Bt_AddRow, f.DataGridView1, f._Column_AccountID.Index, 20000, "water", 15D)
                Answering(Sub() f.BT_post.PerformClick())
                ' Two lines, each written as a pair, are numbered 1 to 4 with no number repeated.
                Assert.Equal({1, 2, 3, 4}, Lines(1).Select(Function(x) x.sortno).ToArray())
                f.Button_list.PerformClick()
                ' Raises a click on the list's delete column for the first listed voucher, and the
                ' confirmation is answered No.
                AnsweringNo(Sub() GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DataGridView_list, {New DataGridViewCellEventArgs(f._Column_edit_Delete.Index, 0)}))
                ' All four lines are still in the book after the No.
                Assert.Equal(4, Lines(1).Count)
            End Using
        End Sub

        <Fact>
        Public Sub Cash_receipt_is_saved_and_only_an_admin_deletes_it()
            TalvovioFormsTests.NewBook()
            ' The last argument marks user 1 as admin and user 2 as not.
            Class_users.AddUser(1, "pw", "Admin", "", 1, True)
            Class_users.AddUser(2, "pw", "Clerk", "", 1, False)
            Using f As New Form_ReceiptCash()
                f.Show()
                AddLine(f.Bt_AddRow, f.DataGridView1, f._Column_AccountID.Index, 11000, "paid in", 75D)
                ' Once a line is added, the form shows CR-1 as the number for the first receipt of
                ' a fresh book.
                Assert.Equal("CR-1", f.tx_voucherID.Text)
                Answering(Sub() f.BT_post.PerformClick())
                Dim l = Lines(1)
                ' A receipt writes the cash row 10000 first and the entered account second, the
                ' reverse of the expense voucher's order.
                Assert.Equal({10000, 11000}, l.Select(Function(x) x.accountID).ToArray())
                ' Cash is debited the 75 received.
                Assert.Equal({75D, 0D}, l.Select(Function(x) x.debit).ToArray())
                ' After posting, the next number is proposed.
                Assert.Equal("CR-2", f.tx_voucherID.Text)

                ' One delete click on the first listed receipt, reused for both users.
                Dim clickDelete As Action = Sub() GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DataGridView_list, {New DataGridViewCellEventArgs(f._Column_Delete.Index, 0)})
                ' Acts as the non-admin clerk.
                Class_users.Talvovio_userid = 2
                f.Button_list.PerformClick()
                Assert.Equal("CR-1", f.DataSet_journal.voucher_hdr.Single().RefID)
                Answering(clickDelete)
                ' The clerk's delete leaves both lines in place.
                Assert.Equal(2, Lines(1).Count)

                Class_users.Talvovio_userid = 1
                Answering(clickDelete)
                ' As admin the same click removes the voucher's lines.
                Assert.Equal(0, Lines(1).Count)
                ' The header also leaves the list.
                Assert.Equal(0, f.DataSet_journal.voucher_hdr.Count)
            End Using
        End Sub

        <Fact>
        Public Sub Receipt_saved_with_a_blank_line_in_edit_is_followed_by_the_next_voucher_and_a_reopened_form()
            TalvovioFormsTests.NewBook()
            Using f As New Form_ReceiptCash()
                f.Show()
                Dim g = f.DataGridView1
                ' Only an empty new row, still in edit, is present when posting.
                f.Bt_AddRow.PerformClick()
                ' The next voucher is read back as id 2, after this post of the empty row.
                Answering(Sub() f.BT_post.PerformClick())
                ' The next voucher; its second line is added from the first line's amount cell.
                AddLine(f.Bt_AddRow, g, f._Column_AccountID.Index, 11000, "first", 40D)
                ' Moving to the amount cell first checks that the New Row click still opens the
                ' editor on the new row's account cell, which AddLine needs.
                g.CurrentCell = g(f._Column_Amount.Index, 0)
                AddLine(f.Bt_AddRow, g, f._Column_AccountID.Index, 11000, "second", 5D)
                Answering(Sub() f.BT_post.PerformClick())
                ' Each line gives a cash row then the entered account row, in the order the lines
                ' were entered.
                Assert.Equal({10000, 11000, 10000, 11000}, Lines(2).Select(Function(x) x.accountID).ToArray())
                ' Both amounts are debited to cash: 40 then 5.
                Assert.Equal({40D, 0D, 5D, 0D}, Lines(2).Select(Function(x) x.debit).ToArray())
                ' Closed and opened again, as MDIParent1 shows it again with ShowDialog; the receipt book
                ' opened while a blank line is in edit.
                f.Hide()
                ' Hide and Show stand in for closing and showing the same form instance again.
                f.Show()
                f.Bt_AddRow.PerformClick()
                f.Button_list.PerformClick()
                ' Starting a new voucher after listing with an empty row in edit.
                f.Bt_new.PerformClick()
                f.Bt_AddRow.PerformClick()
                ' Only the row just added is in the grid, so New started the voucher from an empty
                ' grid.
                Assert.Equal(1, g.Rows.Count)
            End Using
        End Sub

        <Fact>
        Public Sub Chart_of_accounts_adds_renames_and_deletes_only_an_unused_account()
            TalvovioFormsTests.NewBook()
            ' A posted line on 10000 puts that account in use, which the delete refused below
            ' depends on.
            Class_vouchers.insertvouchersdetails(1, 1, 10000, "Petty Cash", "", 5D, 0D, 1, 1, 1D, "USD", 1, #3/10/2024#, 70000, "", Class_vouchers.VoucherType_expense_payment, 5D, 0D)
            Using f As New Form_accounts()
                f.Show()
                Dim tree = f.TreeView_accounts
                ' Selecting group node 6 proposes a code for a new account under it, which is read
                ' from tx_AccountCode.
                tree.SelectedNode = tree.Nodes.Find("6", True)(0)
                Dim id As String = f.tx_AccountCode.Text
                f.tx_AccountName.Text = "Rent"
                f.Bt_NewAccountSave.PerformClick()
                Assert.Equal("Rent", Class_center.IDtoaccName(id))
                ' The new account's parent is the node it was created under.
                Assert.Equal(6, Class_center.IDtoparent(id))

                tree.SelectedNode = tree.Nodes.Find(id, True)(0)
                f.tx_e_AccountName.Text = "Office rent"
                ' Saving an edit asks a question, which Answering answers.
                Answering(Sub() f.Bt_Save.PerformClick())
                Assert.Equal("Office rent", Class_center.IDtoaccName(id))
                ' The rename reaches both the book and the selected tree node.
                Assert.Equal("Office rent", tree.SelectedNode.Text)

                tree.SelectedNode = tree.Nodes.Find("10000", True)(0)
                ' An account in use is not deleted.
                Answering(Sub() f.Bt_Delete_account.PerformClick())
                Assert.Equal("Petty Cash", Class_center.IDtoaccName(10000))

                tree.SelectedNode = tree.Nodes.Find(id, True)(0)
                Answering(Sub() f.Bt_Delete_account.PerformClick())
                ' The unused account is gone, and IDtoaccName gives an empty name for it.
                Assert.Equal("", Class_center.IDtoaccName(id))
                ' Its node is removed from the tree.
                Assert.Empty(tree.Nodes.Find(id, True))
            End Using
        End Sub

        <Fact>
        Public Sub Gold_test_is_saved_listed_and_its_packet_found_by_number()
            TalvovioFormsTests.NewBook()
            Using f As New Form_Test()
                f.Show()
                ' A fresh book starts packet numbers at 1.
                Assert.Equal("1", f.Tx_pakatno.Text)
                f.Tx_Customer.Text = "Bob Buyer"
                f.tx_customer_id.Text = "11000"
                f.Tx_MainWeight.Text = "12.5"
                f.Tx_SampleWeight.Text = "0.25"
                Answering(Sub() f.Bt_post.PerformClick())
                ' After a post the form proposes the next packet number.
                Assert.Equal("2", f.Tx_pakatno.Text)
                Dim t = f.DataSet_Gold.Gold_tests.Single()
                Assert.Equal(11000, t.clientID)
                ' Saved without choosing silver, the test is stored with metal type 1; silver
                ' reads as 2 below.
                Assert.Equal(1, t.MetalType)
                ' A test of Silver on 1405/02/03 (the year box holds 105).
                f.Tx_Customer.Text = "Bob Buyer"
                f.RB_Silver.Checked = True
                f.Tx_Date_year.Text = "105"
                f.Tx_Date_month.Text = "2"
                f.Tx_Date_day.Text = "3"
                f.Tx_MainWeight.Text = "3"
                f.Tx_SampleWeight.Text = "0.1"
                Answering(Sub() f.Bt_post.PerformClick())
                ' A cleared weight box and a lone point read as no weight: Post asks for it and saves nothing.
                f.Tx_Customer.Text = "Bob Buyer"
                f.Tx_MainWeight.Text = ""
                f.Tx_SampleWeight.Text = "."
                Answering(Sub() f.Bt_post.PerformClick())
                ' Only the two earlier posts were saved.
                Assert.Equal(2, f.DataSet_Gold.Gold_tests.Count)

                ' The list tab's print button loads the packet into Form_print_pakat, which print.vb reads, and prints it.
                f.TabControl1.SelectedTab = f.TabPage2
                ' Finds the silver test by its test number, not by its position.
                Dim silver = f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells(f.Testno_Column.Index).Value) = 2)
                ' The date cell shows each part as two digits, so year box 105 shows as 05 and
                ' month 2 as 02.
                Assert.Equal("05/02/03", silver.Cells(f.FDate_Column.Index).Value)
                Assert.Equal(Class_center.ID2MetalName(2), silver.Cells(f.MetalName_Column.Index).Value)
                ' Raises a click on the print column of the first listed row.
                Answering(Sub() GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DataGridView1, {New DataGridViewCellEventArgs(f.print_column.Index, 0)}))
                ' Packet 1 loads as a single row.
                Dim packet As DataRow = print.LoadSalesData(1).Rows.Cast(Of DataRow)().Single()
                ' The packet and a later visit of the list read the date as the list shows it.
                Dim pakat As Form_print_pakat = GetType(Form_Test).Assembly.GetType("My.MyProject").GetProperty("Forms", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).GetValue(Nothing).Form_print_pakat
                ' The report's date parameter holds the same text as the list's date cell for row
                ' 0.
                Assert.Equal(f.DataGridView1.Rows(0).Cells(f.FDate_Column.Index).Value, pakat.ReportViewer1.LocalReport.GetParameters()("FDate_Parameter").Values(0))
                ' Its page is portrait A5: narrower than it is high.
                Dim page = pakat.ReportViewer1.GetType().GetField("_pageSettings", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(pakat.ReportViewer1)
                Assert.True(page.PaperSize.Width < page.PaperSize.Height, page.PaperSize.ToString())
                f.TabControl1.SelectedTab = f.TabPage1
                ' Going to the other tab and back must keep the silver row's date text as it was.
                f.TabControl1.SelectedTab = f.TabPage2
                Assert.Equal("05/02/03", silver.Cells(f.FDate_Column.Index).Value)
                ' The packet row carries the weights of the first test as typed.
                Assert.Equal(12.5D, CDec(packet("MainWeight")))
                Assert.Equal(0.25D, CDec(packet("SampleWeight")))

                ' Shown, the packet asks for the printer once: each print dialog on top is cancelled and counted.
                Dim asked As New HashSet(Of Form), top As Form = Nothing, since As Date
                Using watch As New Timer With {.Interval = 50}
                    AddHandler watch.Tick, Sub()
                                               ' Print dialogs are found by their caption.
                                               Dim w As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Visible AndAlso x.Text = "Print")
                                               If w IsNot top Then top = w : since = Now : Return
                                               ' asked.Add returns False for a dialog already
                                               ' handled, so each dialog is cancelled at most once.
                                               If w Is Nothing OrElse Now < since.AddMilliseconds(300) OrElse Not asked.Add(w) Then Return
                                               Dim cancel As Button = w.Controls.OfType(Of Button)().First(Function(x) x.Text = "Cancel")
                                               w.BeginInvoke(New Action(AddressOf cancel.PerformClick))
                                           End Sub
                    watch.Start()
                    ' Show returns at once, so the loop below gives the form time to run.
                    pakat.Show()
                    Dim until As Date = Now.AddSeconds(3)
                    ' Pumps messages for 3 s so that the form's loading and printing, and the
                    ' watcher's ticks, can run. Sleep keeps the loop from spinning.
                    Do While Now < until
                        Application.DoEvents()
                        Threading.Thread.Sleep(10)
                    Loop
                End Using
                pakat.Close()
                ' Exactly one print dialog appeared in that time.
                Assert.Equal(1, asked.Count)
            End Using
        End Sub

    End Class

End Namespace
