' Runs a Windows Forms screen for a three-level chart of accounts kept in a SQL Server Compact
' data file: level 0 rows are account types, level 1 rows are groups and level 2 rows are
' accounts. Rows are loaded into a typed dataset and turned into a TreeView whose node keys are
' the INTERNAL values. Selecting a node lines up the type and group combo boxes, filters the grid
' to that node's children and proposes the next account code. New groups and accounts are inserted
' with SQL built from the form fields through Class_center, then the dataset is refilled, the tree
' rebuilt and searched again by group name. Combo scans clear CheckBox_manual so the type combo's
' change handler does not reset the group list part way through, and three code helpers share
' BindingSource_account_in_one_group, each setting its own filter and sort first.
Imports System.Data.SqlServerCe

Namespace garviTec
Public Class Accounts

    ''' <summary>
    ''' Points the table adapter at the current company data file, loads every account row and
    ''' builds the tree before any combo box is positioned.
    ''' </summary>
    Private Sub accounts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim accounts_connection As String = "Data Source=" & Class_center.companydatafile
        ' Rows without INTERNAL or NAME are removed before the fill, because the tree builder
        ' reads both through typed row properties, and a typed DataSet throws on a DBNull value
        ' there.
        Class_center.sql_cmd_datafile("delete from accounts where internal is NULL OR name is null;")
        ' A connection string can only be replaced on a closed connection, so the adapter's
        ' connection is closed, given the new file and reopened in that order.
        Me.AccountsTableAdapter.Connection.Close()
        Me.AccountsTableAdapter.Connection.ConnectionString = accounts_connection
        Me.AccountsTableAdapter.Connection.Open()
        Me.AccountsTableAdapter.Fill(Me.Data_tablesDataSet_accounts.accounts)

        ' The tree must exist before the type combo is positioned, since later handlers read
        ' TreeView_accounts.SelectedNode.
        Button_tree_Click(sender, e)
        ComboBox_types.SelectedIndex = 0
        ' The group editor's type box shares BindingSource_types; .NET's follows the position set
        ' above, Mono's stays unselected after the fill, so it is set to the same position.
        ComboBox_AccountType.SelectedIndex = BindingSource_types.Position
        ComboBox_groups.SelectedText = 0
        TreeView_accounts.Focus()
    End Sub

    ''' <summary>
    ''' Starts a new account under the selected node, with a code already proposed for the selected
    ''' group.
    ''' </summary>
    Private Sub Btn_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_new.Click

        lastaccountingroup()
        If IsNothing(TreeView_accounts.SelectedNode) Then TreeView_accounts.Select()

        newaccount()

    End Sub
    ''' <summary>
    ''' Needs a selected node, whose Level is read at once; only a type (0) or group (1) may receive
    ''' a new account, and a selected account node gets the message instead.
    ''' </summary>
    Sub newaccount()

        If TreeView_accounts.SelectedNode.Level < 2 Then
            GroupBox_new.AllowDrop = True
            cleanextboxs()

            ' The new INTERNAL key is one above the value Class_center.sql_lastdigit_datafile
            ' returns for accounts.internal, and it is shown in Label_internalcode, which
            ' Button_add_Click reads back into the insert.
            Label_internalcode.Text = Class_center.sql_lastdigit_datafile("accounts", "internal") + 1
            TextBox_level.Text = TreeView_accounts.SelectedNode.Level

            ComboBox_types.Enabled = True
            ComboBox_groups.Enabled = True
            Button_add.Visible = True
            Button_update.Visible = False
            GroupBox_new.Visible = True
            ' This runs after cleanextboxs has emptied the code box, so if the group has no
            ' accounts yet the fallback code built from the combo positions is used.
            lastaccountingroup()
            GroupBox_new.Visible = True
            ' A new account is always level 2, whatever node was selected, so the level written a
            ' few lines above is overwritten here.
            TextBox_level.Text = 2
            ' The group's SelectedValue becomes the upid of the new row, tying the account to that
            ' group in the tree.
            Label_upid.Text = ComboBox_groups.SelectedValue
            TextBox_accountcode.Focus()
        Else
            MsgBox("You could not to create account under last level of accounts")
        End If

    End Sub

    ''' <summary>
    ''' Only the code and name boxes are emptied; the Persian name box and the checkbox keep their
    ''' values.
    ''' </summary>
    Sub cleanextboxs()
        TextBox_accountcode.Text = ""
        TextBox_accountname.Text = ""

    End Sub
    ''' <summary>
    ''' Checks the inputs in a fixed order and stops at the first failure, then inserts one level-2
    ''' account, reloads the data and shows its group again.
    ''' </summary>
    Private Sub Button_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_add.Click

        ' TextBox1 holds the group name, which the search at the end of this method uses to expand
        ' the group that now holds the new account.
        TextBox1.Text = ComboBox_groups.Text
        Dim sqlst, typefield As String
        ' bal is written into the level column, so the inserted row is always level 2.
        Dim bal As Decimal = 2
        Dim accode As Decimal

        If ComboBox_types.SelectedIndex = -1 Then
            MsgBox(Class_lg.lng("Please select type of account", myvars.lnguageid))
            ComboBox_types.Focus()
            Exit Sub
        ElseIf myvars.rtol = False And TextBox_accountname.Text = "" Then
            MsgBox(Class_lg.lng("Please enter name of account", myvars.lnguageid))
            TextBox_accountname.Focus()
            Exit Sub
        ElseIf myvars.rtol = True And TextBox_accountname_fa.Text = "" Then
            MsgBox(Class_lg.lng("Please enter name of account", myvars.lnguageid))
            TextBox_accountname.Focus()
            Exit Sub
        ElseIf (TextBox_accountcode.Text = "") Then
            MsgBox(Class_lg.lng("Please enter code of account", myvars.lnguageid))
            TextBox_accountcode.Focus()
            Exit Sub
        ElseIf Not Decimal.TryParse(TextBox_accountcode.Text.Trim, System.Globalization.NumberStyles.Number, System.Globalization.CultureInfo.InvariantCulture, accode) Then
            MsgBox(Class_lg.lng("Please enter code of account", myvars.lnguageid))
            TextBox_accountcode.Focus()
            Exit Sub
        ElseIf myvars.rtol = False And Class_center.sql_exists_data_in_table("accounts", "name", TextBox_accountname.Text) Then
            MsgBox(Class_lg.lng("Account name: ", myvars.lnguageid) & TextBox_accountname.Text & vbCr & Class_lg.lng("has been used before, select another name", myvars.lnguageid))
            TextBox_accountname.Focus()
            Exit Sub
        ElseIf myvars.rtol = True And Class_center.sql_exists_data_in_table("accounts", "faname", TextBox_accountname_fa.Text) Then
            MsgBox(Class_lg.lng("Account name: ", myvars.lnguageid) & TextBox_accountname.Text & vbCr & Class_lg.lng("has been used before, select another name", myvars.lnguageid))
            TextBox_accountname.Focus()
            Exit Sub
        Else
            typefield = Class_center.sql_internal2TypeField(ComboBox_types.SelectedValue)
            ' Values map in order: inactive 0, posting 1, type, hits 0, upid, level, internal,
            ' Name, CODE, faname, then arname empty, details set to the type combo's display text,
            ' and fadetails, ardetails and acccode empty. Text values have single quotes doubled;
            ' CODE is written unquoted in invariant format.
            sqlst = "insert into accounts(inactive, posting, type, hits, upid, level ,internal,Name,CODE,faname,arname,details,fadetails,ardetails,acccode) values (0, 1 ,'" & typefield.Replace("'", "''") & "',0, " & Label_upid.Text.ToString & "," & bal.ToString & "," & Label_internalcode.Text & ",'" & TextBox_accountname.Text.Trim.Replace("'", "''") & "'," & accode.ToString(System.Globalization.CultureInfo.InvariantCulture) & ",'" & TextBox_accountname_fa.Text.Replace("'", "''") & "','','" & ComboBox_types.Text.Replace("'", "''") & "','','','');"
            Class_center.sql_cmd_datafile(sqlst)

            ' The dataset is refilled before the tree is rebuilt, because Button_tree_Click reads
            ' only the in-memory table.
            AccountsTableAdapter.Fill(Me.Data_tablesDataSet_accounts.accounts)

            myvars.extracttree = False
            Button_tree_Click(sender, e)
            GroupBox_new.Visible = False
            Me.Refresh()
            ' After the rebuild the tree is collapsed, and this search expands the group whose
            ' name was put into TextBox1 above.
            Button6_Click(e, e)
        End If

    End Sub
    ''' <summary>
    ''' Hides the tree while nodes are selected and recoloured, marking the first matching type and
    ''' every matching group, then shows it again; it always returns True.
    ''' </summary>
    Function searchaccount(ByVal accname As String)
        TreeView_accounts.Visible = False
        find_expand_type(accname)
        find_expand_group(accname)
        TreeView_accounts.Visible = True
        DataGridView2.Visible = True
        TreeView_accounts.Refresh()
        Return True
    End Function
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_print.Click

    End Sub

    ''' <summary>
    ''' Reads the clicked row from DataGridview3 by column name; the edit column loads the row into
    ''' the edit panel and the delete column removes a row after confirmation.
    ''' </summary>
    Private Sub DataGridView2_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        Dim accname As String
        Dim accno As Decimal
        If e.ColumnIndex = DataGridview3.Columns("Column_Edit").Index Then

            ' The row's code, name, INTERNAL and posting flag are copied into the edit panel,
            ' which switches to update mode by showing Button_update in place of Button_add.
            accno = DataGridview3.Item("Column_accode", e.RowIndex).Value
            accname = DataGridview3.Item("Column_acname", e.RowIndex).Value
            TextBox_accountname.Text = accname
            Label_internalcode.Text = DataGridview3.Item("Column_internal", e.RowIndex).Value
            TextBox_accountcode.Text = accno
            CheckBox_posting.Checked = DataGridview3.Item("posting", e.RowIndex).Value
            GroupBox_new.Text = Class_lg.lng("Edit Account:", myvars.lnguageid) & accno.ToString & " " & accname
            Button_add.Visible = False
            Button_update.Visible = True
            GroupBox_new.Visible = True

            TextBox_accountcode.Text = accno

            TextBox_accountcode.Refresh()

            TextBox_accountname.Focus()

        End If
        If e.ColumnIndex = DataGridview3.Columns("Column_delete").Index Then
            Dim delcode As Decimal
            ' The value in Column_TYPE is used as the INTERNAL key of the row to delete.
            delcode = DataGridview3.Item("Column_TYPE", e.RowIndex).Value

            Dim msg As String = "Are you sure to delete Account No:" & delcode.ToString & " " & DataGridview3.Item("Column_accode", e.RowIndex).Value.ToString

            If MessageBox.Show(msg, "..: Delete Account :..", MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
                ' The result of Class_center.sql_cmd_datafile decides the message; the table is
                ' refilled only after a delete succeeds.
                If Class_center.sql_cmd_datafile("delete from accounts where (internal = " & delcode.ToString & ");") Then

                    MessageBox.Show("Account has been deleted", "Delete Account", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Me.AccountsTableAdapter.Fill(Me.Data_tablesDataSet_accounts.accounts)
                    DataGridview3.Refresh()
                Else
                    MessageBox.Show("Account has NOT been deleted", "Delete Account", MessageBoxButtons.OK, MessageBoxIcon.Error)

                End If


            Else
                MessageBox.Show("Cancelled", "Delete Account", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

        End If


    End Sub


    Private Sub Button_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        GroupBox_new.Visible = False
    End Sub

    ''' <summary>
    ''' Rebuilds the whole tree from the dataset, with each node keyed by INTERNAL as a string and
    ''' labelled with NAME.
    ''' </summary>
    Private Sub Button_tree_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TreeView_accounts.Nodes.Clear()
        ' Three passes, one per level, make sure every parent node exists before a child is added
        ' under it.
        For i = 0 To 2
            For n = 0 To Me.Data_tablesDataSet_accounts.accounts.Count - 1

                If Me.Data_tablesDataSet_accounts.accounts(n).LEVEL = i Then
                    If i = 0 Then
                        TreeView_accounts.Nodes.Add(Me.Data_tablesDataSet_accounts.accounts(n).INTERNAL.ToString, Me.Data_tablesDataSet_accounts.accounts(n).NAME)

                    ElseIf i = 1 Then
                        Dim up As Decimal = Me.Data_tablesDataSet_accounts.accounts(n).upid
                        Dim nom As String = Me.Data_tablesDataSet_accounts.accounts(n).NAME
                        Dim upname As String = Me.Data_tablesDataSet_accounts.accounts(n).INTERNAL.ToString()
                        ' A group's upid must equal a type's INTERNAL; if no root has that key the
                        ' string indexer returns Nothing and the Add throws.
                        TreeView_accounts.Nodes(up.ToString()).Nodes.Add(upname, nom)

                    ElseIf i = 2 Then

                        Dim intup As Decimal = Me.Data_tablesDataSet_accounts.accounts(n).INTERNAL
                        ' Accounts need a two-step lookup: the root key comes from
                        ' Class_levels.upidfinder with the account's INTERNAL and 2, and the group
                        ' key from the row's upid.
                        Dim up1 As Decimal = Class_levels.upidfinder(intup, 2)

                        Dim up As Decimal = Me.Data_tablesDataSet_accounts.accounts(n).upid
                        Dim nom As String = Me.Data_tablesDataSet_accounts.accounts(n).NAME
                        Dim upname As String = Me.Data_tablesDataSet_accounts.accounts(n).INTERNAL.ToString()
                        TreeView_accounts.Nodes(up1.ToString()).Nodes(up.ToString()).Nodes.Add(upname, nom)

                    End If

                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Builds the same three-level tree as Button_tree_Click, but labels each node with FaNAME
    ''' instead of NAME; the loop counter is named e.
    ''' </summary>
    Public Sub farsi_treeview()
        TreeView_accounts.Nodes.Clear()
        For i = 0 To 2
            For e = 0 To Me.Data_tablesDataSet_accounts.accounts.Count - 1

                If Me.Data_tablesDataSet_accounts.accounts(e).LEVEL = i Then
                    If i = 0 Then
                        TreeView_accounts.Nodes.Add(Me.Data_tablesDataSet_accounts.accounts(e).INTERNAL.ToString, Me.Data_tablesDataSet_accounts.accounts(e).FaNAME)

                    ElseIf i = 1 Then
                        Dim up As Decimal = Me.Data_tablesDataSet_accounts.accounts(e).upid
                        Dim nom As String = Me.Data_tablesDataSet_accounts.accounts(e).FaNAME
                        Dim upname As String = Me.Data_tablesDataSet_accounts.accounts(e).INTERNAL.ToString()
                        TreeView_accounts.Nodes(up.ToString()).Nodes.Add(upname, nom)

                    ElseIf i = 2 Then

                        Dim intup As Decimal = Me.Data_tablesDataSet_accounts.accounts(e).INTERNAL
                        Dim up1 As Decimal = Class_levels.upidfinder(intup, 2)

                        Dim up As Decimal = Me.Data_tablesDataSet_accounts.accounts(e).upid
                        Dim nom As String = Me.Data_tablesDataSet_accounts.accounts(e).FaNAME
                        Dim upname As String = Me.Data_tablesDataSet_accounts.accounts(e).INTERNAL.ToString()
                        TreeView_accounts.Nodes(up1.ToString()).Nodes(up.ToString()).Nodes.Add(upname, nom)

                    End If

                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Runs whenever the selection changes, including every programmatic assignment to SelectedNode
    ''' made by the search functions, and brings the grid, both combos, the proposed code and the
    ''' edit panel in line with the node.
    ''' </summary>
    Private Sub TreeView_accounts_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView_accounts.AfterSelect

        TextBox_accountcode.Enabled = True

        GroupBox_noAccount.Visible = False
        DataGridView_main.Visible = True
        ' Grid columns 0 and 10 are hidden and the code and name columns widened by default; the
        ' Else branch below shows them again for any node that is not a type with groups.
        DataGridView_main.Columns(0).Visible = False
        DataGridView_main.Columns(10).Visible = False
        DataGridView_main.Columns("Column_accCode").Width = 150
        DataGridView_main.Columns("Column_accname").Width = 350


        CheckBox_manual.Checked = False
        Dim text_group As String
        Dim TypeTXT As String = "'"

        ' The context menu for adding accounts is removed only from a level-2 node that has
        ' children.
        If TreeView_accounts.SelectedNode.Level = 2 And TreeView_accounts.SelectedNode.Nodes.Count > 0 Then
            DataGridView_main.Visible = False
            TreeView_accounts.ContextMenuStrip = Nothing
        Else
            TreeView_accounts.ContextMenuStrip = ContextMenuStrip1

        End If

        If TreeView_accounts.SelectedNode.Level = 0 And TreeView_accounts.SelectedNode.Nodes.Count > 0 Then

            TypeTXT = TreeView_accounts.SelectedNode.Text.Trim
        Else
            ' The type name is the first FullPath segment before the default "\" separator. For
            ' example, "Assets\Cash" gives "Assets", and a type with no groups, "Equity", itself.
            TypeTXT = TreeView_accounts.SelectedNode.FullPath.Split("\"c)(0)
            DataGridView_main.Columns(0).Visible = True
            DataGridView_main.Columns(10).Visible = True
            DataGridView_main.Columns("Column_accCode").Width = 75
            DataGridView_main.Columns("Column_accname").Width = 300

        End If

        ' Each miss resets the index to 0, so the scan ends on the matching item or on item 0. For
        ' items Assets, Liability and Equity with TypeTXT "Equity", indexes 0 and 1 miss and the
        ' loop exits at index 2.
        For i = 0 To ComboBox_types.Items.Count - 1
            ComboBox_types.SelectedIndex = i
            If ComboBox_types.Text.Trim = TypeTXT Then Exit For
            ComboBox_types.SelectedIndex = 0
        Next
        ' Groups are the level-1 rows whose upid is the chosen type's SelectedValue, so the group
        ' combo lists only that type's groups.
        BindingSource_group.Filter = "level = 1 and upid=" & ComboBox_types.SelectedValue.ToString.Trim
        ComboBox_groups.Refresh()

        text_group = ""
        If TreeView_accounts.SelectedNode.Level = 1 Then
            text_group = TreeView_accounts.SelectedNode.Text.Trim
        End If
        If TreeView_accounts.SelectedNode.Level = 2 Then

            text_group = TreeView_accounts.SelectedNode.Parent.Text.Trim

        End If

        ' Uses the same scan as the type combo; a type node leaves text_group empty, and no group
        ' name equals an empty string, so the combo ends on its first group.
        For i = 0 To ComboBox_groups.Items.Count - 1
            ComboBox_groups.SelectedIndex = i
            If ComboBox_groups.Text.Trim = text_group Then Exit For
            ComboBox_groups.SelectedIndex = 0
        Next
        ComboBox_types.Refresh()
        ' The type combo's change handler resumes only now, after both combos are set, so it
        ' cannot reset the group list during the scans.
        CheckBox_manual.Checked = True

        ComboBox_types.Refresh()
        lastaccountingroup()

        DataGridview3.Text = TreeView_accounts.SelectedNode.Name
        TextBox_level.Text = TreeView_accounts.SelectedNode.Level
        If TreeView_accounts.SelectedNode.Level < 2 Then

            ' The grid shows the direct children of the node: rows whose upid is this node's key
            ' and whose level is one deeper.
            AccountsBindingSource.Filter = "upid=" & e.Node.Name & "and level=" & (TreeView_accounts.SelectedNode.Level + 1).ToString
            If TreeView_accounts.SelectedNode.IsExpanded Then
                TreeView_accounts.SelectedNode.Collapse()
            Else
                TreeView_accounts.SelectedNode.Expand()
            End If
        End If

        ' An account node opens straight into edit mode, with the type, group and code locked so
        ' only the name can change.
        If TreeView_accounts.SelectedNode.Level = 2 Then
            editaccount(TreeView_accounts.SelectedNode.Name, TreeView_accounts.SelectedNode.Text)
            DataGridView_main.Visible = False
            ComboBox_types.Enabled = False
            ComboBox_groups.Enabled = False
            Button_add.Visible = False
            Button_update.Visible = True
            TextBox_accountcode.Enabled = False
        Else
            DataGridview3.Visible = True
            GroupBox_new.Visible = False

        End If

        Label1.Text = e.Node.Name


        Label_Title.Text = "List of Accounts for Group: " & TreeView_accounts.SelectedNode.Text

        ' This check depends on the child filter above having been applied, so an empty group
        ' shows the add-account prompt in place of an empty grid.
        If TreeView_accounts.SelectedNode.Level = 1 And DataGridView_main.Rows.Count = 0 Then
            GroupBox_noAccount.Visible = True
            Label_noAccount.Text = "Group: " & TreeView_accounts.SelectedNode.Text & " has no account"
            Button_NoAccount.Text = "Click here to add account to group: " & TreeView_accounts.SelectedNode.Text
        End If
    End Sub

    ''' <summary>
    ''' Shows the INTERNAL key of the node under the mouse.
    ''' </summary>
    Private Sub TreeView_accounts_NodeMouseHover(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseHoverEventArgs) Handles TreeView_accounts.NodeMouseHover
        Label1.Text = e.Node.Name
    End Sub

    ''' <summary>
    ''' "r" opens the new-group panel; Enter expands or collapses type and group nodes, and does
    ''' nothing on accounts.
    ''' </summary>
    Private Sub TreeView_accounts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TreeView_accounts.KeyPress
        If e.KeyChar = "r" Then
            GroupBox_group.Visible = True
            GroupBox_group.Focus()
        End If

        If e.KeyChar = ChrW(Keys.Enter) Then
            If TreeView_accounts.SelectedNode.Level < 2 And TreeView_accounts.SelectedNode.IsExpanded Then
                TreeView_accounts.SelectedNode.Collapse()
            ElseIf TreeView_accounts.SelectedNode.Level < 2 And TreeView_accounts.SelectedNode.IsExpanded = False Then
                TreeView_accounts.SelectedNode.Expand()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Fills the edit panel from the selected tree node, not from its arguments; the node must have
    ''' a parent, because the parent's key is written into DataGridview3.Text.
    ''' </summary>
    Function editaccount(ByVal accno As Decimal, ByVal accname As String)
        TextBox_accountname.Text = TreeView_accounts.SelectedNode.Text
        Label_internalcode.Text = TreeView_accounts.SelectedNode.Name
        ' The name comes from the node text, but the code is looked up from the INTERNAL key
        ' through Class_center.sql_internal2code.
        TextBox_accountcode.Text = Class_center.sql_internal2code(Label_internalcode.Text)
        CheckBox_posting.Checked = True
        DataGridview3.Text = TreeView_accounts.SelectedNode.Parent.Name
        GroupBox_new.Text = Class_lg.lng("Edit Account:", myvars.lnguageid) & TreeView_accounts.SelectedNode.Name.ToString & " " & TreeView_accounts.SelectedNode.Text
        Button_add.Visible = False
        Button_update.Visible = True
        GroupBox_new.Visible = True

        TextBox_accountcode.Refresh()

        TextBox_accountname.Focus()
        Return True
    End Function


    ''' <summary>
    ''' Inserts a level-1 group under the chosen type, using TextBox_internalCodeLast as INTERNAL.
    ''' CODE takes the group code proposed in TextBox_GroupCode (lastcodeforgroup), which Button5 and
    ''' the type combo fill.
    ''' faname is always the same fixed text, and only the group name is quote-escaped.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click

        Dim sqlst As String
        ' The group takes its type's TYPE letter, as the groups of the initial chart have it; the
        ' trial balance reads TYPE on every account row.
        sqlst = "insert into accounts(upid, level ,internal,Name,CODE,faname,type) values (" & ComboBox_AccountType.SelectedValue.ToString & ",1," & TextBox_internalCodeLast.Text.ToString & ",'" & Text_nG_Groupname.Text.Trim.Replace("'", "''") & "'," & TextBox_GroupCode.Text.ToString & ",'بدون نام','" & Class_center.sql_internal2TypeField(ComboBox_AccountType.SelectedValue) & "');"

        Class_center.sql_cmd_datafile(sqlst)
        ' The refill must come before the tree rebuild so that the new group appears as a node.
        AccountsTableAdapter.Fill(Me.Data_tablesDataSet_accounts.accounts)
        GroupBox_new.Visible = False
        Button_tree_Click(sender, e)
        Me.Refresh()
        GroupBox_group.Visible = False

    End Sub

    ''' <summary>
    ''' Ignored while CheckBox_manual is cleared or nothing is selected; otherwise it narrows the
    ''' groups to the new type.
    ''' </summary>
    Private Sub ComboBox_types_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_types.SelectedIndexChanged
        If CheckBox_manual.Checked = False Or ComboBox_types.SelectedIndex = -1 Then
            Exit Sub
        Else
            BindingSource_group.Filter = "level = 1 and upid=" & ComboBox_types.SelectedValue.ToString.Trim
            ' Selecting the first group raises the group combo's change handler, which updates
            ' Label_upid.
            If ComboBox_groups.Items.Count > 0 Then ComboBox_groups.SelectedIndex = 0
            ComboBox_groups.Refresh()
        End If

    End Sub

    ''' <summary>
    ''' The menu items and Buttons 7 to 12 each start a new account in a fixed type and group that
    ''' are matched by display text.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        newacc("Assets", "Accounts Receivable")
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        newacc("Liability", "Accounts payable")
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        newacc("Assets", "Checking Account")
    End Sub

    Private Sub NewCashAccountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewCashAccountToolStripMenuItem.Click
        newacc("Assets", "cash")
    End Sub

    ''' <summary>
    ''' Enter moves on to the name box only when the trimmed code is longer than 3 characters, so
    ''' "101" is refused and "1010" accepted.
    ''' </summary>
    Private Sub TextBox_accountcode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_accountcode.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            If TextBox_accountcode.Text.Trim.Length > 3 Then
                TextBox_accountname.Focus()

            Else
                MsgBox("Please Enter Code of Account")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Positions the type and group combos by display text, using the same reset-to-0 scan as the
    ''' tree selection handler, then opens the new-account panel.
    ''' </summary>
    Sub newacc(ByVal root1 As String, ByVal root2 As String)
        If IsNothing(TreeView_accounts.SelectedNode) Then TreeView_accounts.Select()
        CheckBox_manual.Checked = False
        Dim text_group As String
        Dim TypeTXT As String = "'"

        TypeTXT = root1

        ' Text is compared with = after Trim, so under VB's default binary comparison the case
        ' must match; if a name is not found, the account goes into whatever type or group sits at
        ' index 0.
        For i = 0 To ComboBox_types.Items.Count - 1
            ComboBox_types.SelectedIndex = i
            If ComboBox_types.Text.Trim = TypeTXT Then Exit For
            ComboBox_types.SelectedIndex = 0
        Next
        BindingSource_group.Filter = "level = 1 and upid=" & ComboBox_types.SelectedValue.ToString.Trim

        ComboBox_groups.Refresh()

        text_group = root2

        For i = 0 To ComboBox_groups.Items.Count - 1
            ComboBox_groups.SelectedIndex = i
            If ComboBox_groups.Text.Trim = text_group Then Exit For
            ComboBox_groups.SelectedIndex = 0
        Next
        ComboBox_types.Refresh()
        CheckBox_manual.Checked = True

        ComboBox_types.Refresh()
        ' newaccount still needs a selected node of level 0 or 1, otherwise it shows the
        ' last-level message.
        newaccount()

    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens ContextMenuStrip2 at the current mouse position on screen.
        ContextMenuStrip2.Show(MousePosition.X, MousePosition.Y)
    End Sub

    ''' <summary>
    ''' Proposes a code for a new group: ten above the highest group code under the type chosen in
    ''' ComboBox_AccountType, or a fixed starting code for that type when it has no groups yet.
    ''' </summary>
    Function lastcodeforgroup() As Integer
        Dim lastcode As Integer = 0
        If Not IsNothing(ComboBox_AccountType.SelectedValue) Then

            Dim DV_Account As New DataView
            If ComboBox_AccountType.SelectedIndex = -1 Then ComboBox_AccountType.SelectedIndex = 0
            ' The shared binding source is filtered to the type's groups and sorted by CODE, so
            ' the last row in its view holds the highest code.
            BindingSource_account_in_one_group.Filter = "level = 1 and upid = " & ComboBox_AccountType.SelectedValue.ToString
            BindingSource_account_in_one_group.Sort = "CODE"
            BindingSource_account_in_one_group.MoveLast()
            DV_Account = BindingSource_account_in_one_group.List

            Dim loc As Integer = DV_Account.Count - 1
            If loc > -1 Then
                ' For example, groups coded 1010 and 1020 give 1030.
                lastcode = DV_Account(loc).Row.Item("code").ToString
                lastcode = lastcode + 10
            End If

            ' Only the six type names listed get a default; any other type name leaves the result
            ' at 0.
            If lastcode = 0 Then
                Select Case ComboBox_AccountType.Text
                    Case "Assets"
                        lastcode = "1010"
                    Case "Liability"
                        lastcode = "2010"
                    Case "Equity"
                        lastcode = "3010"
                    Case "Incomes"
                        lastcode = "4010"
                    Case "Cost of Sales"
                        lastcode = "5010"
                    Case "Expenses"
                        lastcode = "6010"

                End Select
            End If
        End If
        Return lastcode
    End Function
    ''' <summary>
    ''' Proposes the INTERNAL key of a new group as one above the largest INTERNAL in the whole
    ''' table, or 1 if the table is empty; it returns 0 when the type combo has nothing selected.
    ''' </summary>
    Function lastInternalCodeforGroup() As Integer
        Dim lastcode As Integer = 0
        If ComboBox_types.SelectedIndex > -1 Then
            Dim groupcode As Integer
            Dim DV_Account As New DataView

            groupcode = ComboBox_types.SelectedValue + ComboBox_groups.SelectedValue


            ' The filter is cleared so that the maximum is taken over rows of every level, since
            ' INTERNAL keys share one range across the table.
            BindingSource_account_in_one_group.Filter = ""
            BindingSource_account_in_one_group.Sort = "INTERNAL"
            BindingSource_account_in_one_group.MoveLast()
            DV_Account = BindingSource_account_in_one_group.List

            Dim loc As Integer = DV_Account.Count - 1
            If loc > -1 Then
                lastcode = DV_Account(loc).Row.Item("internal").ToString
                lastcode = lastcode + 1
            End If

            If lastcode = 0 Then
                lastcode = 1
            End If
        End If
        Return lastcode
    End Function
    ''' <summary>
    ''' Writes the proposed code of the next account in the selected group into TextBox_accountcode,
    ''' and leaves the box unchanged when either combo has no value.
    ''' </summary>
    Sub lastaccountingroup()

        If IsNothing(ComboBox_types.SelectedValue) = False And IsNothing(ComboBox_groups.SelectedValue) = False Then
            Dim internalcode As Integer
            Dim DV_Account As New DataView
            internalcode = ComboBox_types.SelectedValue + ComboBox_groups.SelectedValue


            ' Accounts belong to a group when their level is 2 and their upid is the group combo's
            ' SelectedValue.
            BindingSource_account_in_one_group.Filter = "level = 2 and upid = " & ComboBox_groups.SelectedValue.ToString
            BindingSource_account_in_one_group.Sort = "CODE"
            BindingSource_account_in_one_group.MoveLast()
            DV_Account = BindingSource_account_in_one_group.List

            Dim loc As Integer = DV_Account.Count - 1
            If loc > -1 Then

                TextBox_accountcode.Text = DV_Account(loc).Row.Item("code").ToString
                ' Adding a String and a number in VB converts the text to a number first, so
                ' "1120" + 10 gives 1130 rather than joined text.
                TextBox_accountcode.Text = TextBox_accountcode.Text + 10
            End If
            If TextBox_accountcode.Text.Trim = "" Then
                ' With no accounts yet, the code is the type position, then the group position,
                ' each counted from 1, followed by "10": type index 0 and group index 2 give
                ' "1310".
                TextBox_accountcode.Text = ComboBox_types.SelectedIndex + 1 & (ComboBox_groups.SelectedIndex + 1).ToString & "10"
            End If
        End If
    End Sub


    Private Sub NewExpenseAccountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewExpenseAccountToolStripMenuItem.Click
        newacc("Expenses", "checking account")
    End Sub

    Private Sub NewIncomeAccountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewIncomeAccountToolStripMenuItem.Click
        newacc("Incomes", "Other Income")
    End Sub

    ''' <summary>
    ''' Escape closes the account panel from the code box, the combos or the update button; the code
    ''' box also has its own Enter handler.
    ''' </summary>
    Private Sub GroupBox_new_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_accountcode.KeyPress, GroupBox_new.KeyPress, Button_update.KeyPress, ComboBox_groups.KeyPress, ComboBox_types.KeyPress
        If e.KeyChar = (ChrW(Keys.Escape)) Then
            GroupBox_new.Visible = False
            Exit Sub
        End If

    End Sub

    Private Sub TextBox_accountname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_accountname.KeyPress
        If e.KeyChar = (ChrW(Keys.Escape)) Then
            GroupBox_new.Visible = False
            Exit Sub
        End If

        ' Enter in a filled name box moves focus to Add when the code box is enabled and to Update
        ' when it is disabled, which matches the locked code of account-node editing.
        If e.KeyChar = ChrW(Keys.Enter) And TextBox_accountname.Text.Trim.Length > 0 And TextBox_accountcode.Enabled = True Then
            Button_add.Focus()
            Exit Sub
        End If

        If e.KeyChar = ChrW(Keys.Enter) And TextBox_accountname.Text.Trim.Length > 0 And TextBox_accountcode.Enabled = False Then
            Button_update.Focus()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Opens the new-group panel at a fixed spot and fills in the proposed group code and INTERNAL
    ''' key for the chosen type.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        GroupBox_group.Left = 168
        GroupBox_group.Top = 41
        GroupBox_group.Visible = True
        Text_nG_GroupCode.Text = ComboBox_AccountType.SelectedValue
        TextBox_GroupCode.Text = lastcodeforgroup()
        TextBox_internalCodeLast.Text = lastInternalCodeforGroup()
        Text_nG_Groupname.Focus()
    End Sub

    ''' <summary>
    ''' Choosing another type in the group panel recomputes both proposals, because each depends on
    ''' the type.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_AccountType.SelectedIndexChanged
        Text_nG_GroupCode.Text = ComboBox_AccountType.SelectedValue
        TextBox_GroupCode.Text = lastcodeforgroup()
        TextBox_internalCodeLast.Text = lastInternalCodeforGroup()
        Text_nG_Groupname.Focus()
    End Sub


    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        GroupBox_group.Visible = False
    End Sub
    ''' <summary>
    ''' Clears the highlight on the type nodes, collapses the tree and highlights and expands only
    ''' the first type whose name contains TextBox1's text in any letter case.
    ''' </summary>
    Function find_expand_type(ByVal typename As String) As Boolean
        Dim x As Integer
        '--remove selection
        For x = 0 To TreeView_accounts.Nodes.Count - 1
            ' Each assignment that changes SelectedNode raises AfterSelect, so this loop also runs
            ' the whole selection handler once per type node.
            TreeView_accounts.SelectedNode = TreeView_accounts.Nodes(x)
            TreeView_accounts.SelectedNode.BackColor = Color.White
        Next
        TreeView_accounts.CollapseAll()

        For x = 0 To TreeView_accounts.Nodes.Count - 1
            ' The match is a case-insensitive substring test; an empty search text matches at
            ' position 0, so the first type is picked.
            If TreeView_accounts.Nodes(x).Text.Trim.ToLower.IndexOf(TextBox1.Text.Trim.ToLower) > -1 Then
                TreeView_accounts.SelectedNode = TreeView_accounts.Nodes(x)
                TreeView_accounts.SelectedNode.BackColor = Color.Yellow
                TreeView_accounts.SelectedNode.Expand()
                Exit For
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Does the same at account level, but highlights and expands every matching account, leaving
    ''' the last match selected.
    ''' </summary>
    Function find_expand_account(ByVal typename As String) As Boolean
        Dim x, xg, xs As Integer
        '--remove selection
        For x = 0 To TreeView_accounts.Nodes.Count - 1
            For xg = 0 To TreeView_accounts.Nodes(x).Nodes.Count - 1
                For xs = 0 To TreeView_accounts.Nodes(x).Nodes(xg).Nodes.Count - 1
                    TreeView_accounts.SelectedNode = TreeView_accounts.Nodes(x).Nodes(xg).Nodes(xs)
                    TreeView_accounts.SelectedNode.BackColor = Color.White
                Next
            Next
        Next
        TreeView_accounts.CollapseAll()

        For x = 0 To TreeView_accounts.Nodes.Count - 1
            For xg = 0 To TreeView_accounts.Nodes(x).Nodes.Count - 1
                For xs = 0 To TreeView_accounts.Nodes(x).Nodes(xg).Nodes.Count - 1

                    If TreeView_accounts.Nodes(x).Nodes(xg).Nodes(xs).Text.Trim.ToLower.IndexOf(TextBox1.Text.Trim.ToLower) > -1 Then
                        TreeView_accounts.SelectedNode = TreeView_accounts.Nodes(x).Nodes(xg).Nodes(xs)
                        TreeView_accounts.SelectedNode.BackColor = Color.Yellow
                        TreeView_accounts.SelectedNode.Expand()

                    End If

                Next
            Next
        Next
        Return True
    End Function

    ''' <summary>
    ''' Label_upid always follows the group combo, so a new account takes the group shown at the
    ''' moment Add is pressed.
    ''' </summary>
    Private Sub ComboBox_groups_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_groups.SelectedIndexChanged
        Label_upid.Text = ComboBox_groups.SelectedValue
        Label_upid.Refresh()
    End Sub

    ''' <summary>
    ''' Hides the tree during the search so it is not redrawn on every selection change.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        TreeView_accounts.Visible = False
        find_expand_group(TextBox1.Text)
        TreeView_accounts.Visible = True
    End Sub
    ''' <summary>
    ''' Clears group highlights, collapses the tree and then highlights and expands every group
    ''' whose name contains TextBox1's text in any letter case; the last match stays selected.
    ''' </summary>
    Function find_expand_group(ByVal typename As String) As Boolean

        Dim x, xg As Integer
        '--remove selection
        For x = 0 To TreeView_accounts.Nodes.Count - 1
            For xg = 0 To TreeView_accounts.Nodes(x).Nodes.Count - 1
                TreeView_accounts.SelectedNode = TreeView_accounts.Nodes(x).Nodes(xg)
                TreeView_accounts.SelectedNode.BackColor = Color.White
            Next
        Next
        TreeView_accounts.CollapseAll()

        For x = 0 To TreeView_accounts.Nodes.Count - 1
            For xg = 0 To TreeView_accounts.Nodes(x).Nodes.Count - 1
                If TreeView_accounts.Nodes(x).Nodes(xg).Text.Trim.ToLower.IndexOf(TextBox1.Text.Trim.ToLower) > -1 Then

                    TreeView_accounts.SelectedNode = TreeView_accounts.Nodes(x).Nodes(xg)
                    TreeView_accounts.SelectedNode.BackColor = Color.Yellow
                    TreeView_accounts.SelectedNode.Expand()

                End If
            Next
        Next
        Return True
    End Function

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DataGridview3.Visible = False
    End Sub

    ''' <summary>
    ''' Column 0 opens the clicked row for editing with the type and group locked; column 10 only
    ''' shows a message.
    ''' </summary>
    Private Sub DataGridView_main_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_main.CellContentClick

        If e.ColumnIndex = 0 Then
            ComboBox_types.Enabled = False
            ComboBox_groups.Enabled = False
            Button_add.Visible = False
            Button_update.Visible = True
            Label_internalcode.Text = DataGridView_main.Item("Column_internal2", e.RowIndex).Value

            TextBox_accountcode.Text = DataGridView_main.Item("Column_accCode", e.RowIndex).Value
            TextBox_accountname.Text = DataGridView_main.Item("Column_accname", e.RowIndex).Value
            GroupBox_new.Visible = True
            TextBox_accountcode.Focus()

            Exit Sub
        End If
        If e.ColumnIndex = 10 Then
            MessageBox.Show("In feature will be available in next versions", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Hides the empty-group prompt and starts a new account in the group that is still selected.
    ''' </summary>
    Private Sub Button_NoAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_NoAccount.Click
        GroupBox_noAccount.Visible = False
        Btn_new_Click(e, e)
    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

    End Sub

    Private Sub AddAccountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddAccountToolStripMenuItem.Click
        GroupBox_noAccount.Visible = False
        Btn_new_Click(e, e)
    End Sub

    Private Sub TreeView_accounts_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeView_accounts.MouseClick

    End Sub

    ''' <summary>
    ''' After confirmation, only the account name is updated, matched by INTERNAL; code, type and
    ''' group stay as stored.
    ''' </summary>
    Private Sub Button_update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_update.Click
        If MessageBox.Show("Are you sure to save changes?", "Save changes?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then


            TextBox1.Text = ComboBox_groups.Text
            Dim sqlst As String
            Dim bal As Decimal = 2

            sqlst = "update accounts set Name='" & TextBox_accountname.Text.Trim.Replace("'", "''") & "' where internal=" & Label_internalcode.Text & " ;"
            Class_center.sql_cmd_datafile(sqlst)
            AccountsTableAdapter.Fill(Me.Data_tablesDataSet_accounts.accounts)

            myvars.extracttree = False
            ' Update stays disabled until the name text changes again, because the TextChanged
            ' handler re-enables it only while Update is visible.
            Button_update.Enabled = False
            Button_tree_Click(sender, e)
            ' After the rebuild, the group shown in the group combo is searched for and expanded
            ' again.
            Button6_Click(e, e)
        End If
        GroupBox_new.Visible = False
        TreeView_accounts.Focus()
    End Sub

    Private Sub TextBox_accountname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_accountname.TextChanged
        If Button_update.Visible = True Then Button_update.Enabled = True
    End Sub

    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        newacc("Liability", "Accounts payable")
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        newacc("Assets", "Accounts Receivable")
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        newacc("Assets", "Checking Account")
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        newacc("Assets", "cash")
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        newacc("Expenses", "checking account")
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        newacc("Incomes", "Other Income")
    End Sub

End Class
End Namespace
