' Maintains a chart of accounts through a tree view whose node keys are account ids and whose
' texts are account names. The tree is rebuilt from the accounts DataSet, and selecting a node
' fills the new-account and edit panels from it. Adding, renaming and deleting go through module
' helpers such as AddAccounts, SaveAccountName and DeleteAccountByID. After each of these the
' DataSet is refilled and the tree is patched in place rather than rebuilt. CheckBox1 acts as a
' gate: while it is unchecked, AfterSelect ignores selection changes. A timer delays the name
' search until typing pauses, and another button writes every account to a text file as an INSERT
' statement.
Imports System.IO

Namespace talvovio
Public Class Form_accounts

    Private Sub Form_accounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string can only be changed while the connection is closed, so it is
        ' closed, repointed to ActiveDBConnection and reopened before the first Fill.
        AccountsTableAdapter.Connection.Close()
        AccountsTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        AccountsTableAdapter.Connection.Open()
        Bt_TreeDesign_Click(sender, e)
        tx_AccountName.Focus()
    End Sub

    Private Sub Bt_TreeDesign_Click(sender As System.Object, e As System.EventArgs) Handles Bt_TreeDesign.Click
        ' Unchecking CheckBox1 stops AfterSelect from refilling the panels each time SelectedNode
        ' is set during the rebuild; it is checked again only once the tree is complete.
        CheckBox1.Checked = False
        ' load accounts to DataSet
        Me.AccountsTableAdapter.Fill(Me.DataSet_accounts.accounts)
        ComboBox_AccountType.Visible = False
        ComboBox_AccountType.Refresh()
        GroupBox1.Visible = False
        GroupBox1.Refresh()
        TreeView_accounts.Visible = False
        ' clear tv of Account Panel
        TreeView_accounts.Nodes.Clear()
        'Add all Root Node 
        Dim ci As Integer
        ' Rows are handled in DataSet order, and a child is attached only if its parent's node
        ' already exists, so a row whose parent comes later in the table is left out of the tree.
        For ci = 0 To DataSet_accounts.accounts.Count - 1
            ' A parent of 0 marks a root account, which is shown in blue.
            If DataSet_accounts.accounts.Rows(ci).Item("parent") = 0 Then
                ' The node key is the id as a string, which is what Nodes.Find and the other
                ' handlers use to map a node back to its account.
                TreeView_accounts.Nodes.Add(DataSet_accounts.accounts.Rows(ci).Item("id").ToString(), DataSet_accounts.accounts.Rows(ci).Item("accname"))
                TreeView_accounts.SelectedNode = TreeView_accounts.Nodes(TreeView_accounts.Nodes.Count - 1)
                TreeView_accounts.SelectedNode.ForeColor = Color.Blue
            Else
                Dim t_nodes() As TreeNode
                Dim s_parent As String = DataSet_accounts.accounts.Rows(ci).Item("parent").ToString()
                ' Find searches every level because the parent may itself be a nested node.
                t_nodes = TreeView_accounts.Nodes.Find(s_parent, True)

                If t_nodes.Length > 0 Then
                    Dim cn As Integer = 0
                    ' The first match whose Index is not -1 becomes the parent of the new node.
                    Do
                        TreeView_accounts.SelectedNode = t_nodes(cn)
                        If TreeView_accounts.SelectedNode.Index > -1 Then
                            Exit Do
                        End If
                        cn = cn + 1
                    Loop

                    TreeView_accounts.SelectedNode.Nodes.Add(DataSet_accounts.accounts.Rows(ci).Item("id").ToString(), DataSet_accounts.accounts.Rows(ci).Item("accname"))
                End If
            End If
        Next ci
        TreeView_accounts.CollapseAll()
        ' Selects the first root account, if there is one.
        If TreeView_accounts.Nodes.Count > 0 Then TreeView_accounts.SelectedNode = TreeView_accounts.Nodes(0)
        TreeView_accounts.Visible = True
        ComboBox_AccountType.Visible = True
        GroupBox1.Visible = True
        ' Setting the flag does not itself raise AfterSelect, so the panels are filled only on the
        ' next real selection.
        CheckBox1.Checked = True
        TreeView_accounts.Refresh()
        TreeView_accounts.Focus()

    End Sub

    Private Sub Bt_NewAccountSave_Click(sender As System.Object, e As System.EventArgs) Handles Bt_NewAccountSave.Click
        Dim child_acc As Integer = 0
        ' child_acc stays 0 when no detail radio button is checked.
        If RadioButton_cashAccount.Checked = True Then
            child_acc = Type_details_account_cash
        ElseIf RadioButton_CustomerAccount.Checked = True Then
            child_acc = Type_details_account_customer
        ElseIf RadioButton_inventory.Checked = True Then
            child_acc = Type_details_account_inventory
        ElseIf RadioButton_vendorAccount.Checked = True Then
            child_acc = Type_details_account_vendor
        End If

        ' The combo index is shifted by one to give the account type, so index 0 is saved as type
        ' 1; AfterSelect applies the reverse shift.
        If AddAccounts(tx_AccountCode.Text, tx_AccountName.Text, tx_ParentCode.Text,
           tx_Level.Text, ComboBox_AccountType.SelectedIndex + 1, "", child_acc) = True Then
            ' INSERT to treeview

            TreeView_accounts.SelectedNode.Nodes.Add(tx_AccountCode.Text.ToString(), tx_AccountName.Text)

            TreeView_accounts.Refresh()
            Me.AccountsTableAdapter.Fill(Me.DataSet_accounts.accounts)
            ' The next free code under the same parent is proposed at once, so several siblings
            ' can be entered in a row.
            tx_AccountCode.Text = LastIDforAccounts_modern(tx_ParentCode.Text)
            tx_AccountName.Text = ""
            tx_AccountName.Focus()
        End If
    End Sub

    Private Sub TreeView_accounts_AfterSelect(sender As System.Object, e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView_accounts.AfterSelect
        If CheckBox1.Checked = True Then
            ' FullPath joins the node texts with the tree's path separator; the Replace calls pad
            ' that separator with spaces for display.
            Label9.Text = "Account Path:  " & TreeView_accounts.SelectedNode.FullPath.Trim().Replace("\", " \ ").Replace("/", " / ")
            Bt_Save.Visible = False
            UpdateGroupbox_edit()

            GroupBox1.Visible = True
            ' Selecting a root node (Level 0) puts 1 here, which is saved as the level of a child
            ' created under it.
            tx_Level.Text = TreeView_accounts.SelectedNode.Level + 1
            tx_ParentCode.Text = TreeView_accounts.SelectedNode.Name
            Lb_ParentName.Text = TreeView_accounts.SelectedNode.Text

            Dim acctype As Integer
            acctype = IDtoAcctype(tx_ParentCode.Text)

            GroupBox1.Text = "New Account in " & Label9.Text
            ' The parent's type, minus one, preselects both combos, so a new child defaults to its
            ' parent's type.
            ComboBox_AccountType.SelectedIndex = acctype - 1
            ComboBox_E_acctype.SelectedIndex = acctype - 1

            tx_AccountCode.Text = LastIDforAccounts_modern(tx_ParentCode.Text)
            tx_AccountName.Text = ""
        End If

    End Sub

    Private Sub GroupBox_edit_LostFocus(sender As Object, e As EventArgs) Handles GroupBox_edit.LostFocus
    End Sub

    Private Sub TreeView_accounts_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles TreeView_accounts.MouseDoubleClick

        UpdateGroupbox_edit()
        Bt_Save.Visible = False
        GroupBox_edit.Visible = True
        tx_e_AccountName.Focus()
    End Sub

    ''' <summary>
    ''' Fills the edit panel from the selected node, which the delete handler depends on for the id
    ''' and name it acts on. The original name is copied into tx_e_AccountName_bk so that later
    ''' edits can be compared against it.
    ''' </summary>
    Public Sub UpdateGroupbox_edit()
        tx_e_AccountID.Text = TreeView_accounts.SelectedNode.Name
        tx_e_AccountName.Text = TreeView_accounts.SelectedNode.Text
        tx_e_AccountName_bk.Text = tx_e_AccountName.Text
        tx_e_level.Text = IDtoacclevel(tx_e_AccountID.Text)
        tx_e_parent.Text = IDtoparent(tx_e_AccountID.Text)
        Lb_E_parent.Text = IDtoaccName(tx_e_parent.Text)

        GroupBox_edit.Text = "Edit Account: " & tx_e_AccountName.Text

        Dim e_acctype As Integer
        e_acctype = IDtoAcctype(tx_ParentCode.Text)
    End Sub

    Private Sub tx_e_AccountName_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tx_e_AccountName.KeyPress
        ' Enter moves to Save only when the trimmed name really changed; otherwise it returns to
        ' the tree.
        If e.KeyChar = ChrW(Keys.Return) Then
            If tx_e_AccountName.Text.Trim() <> tx_e_AccountName_bk.Text.Trim() Then
                Bt_Save.Focus()
            Else
                TreeView_accounts.Focus()
            End If
        End If

        If e.KeyChar = ChrW(Keys.Escape) Then
            Button_cancelEdit_Click(sender, e)
        End If
    End Sub

    Private Sub Button_cancelEdit_Click(sender As System.Object, e As System.EventArgs) Handles Button_cancelEdit.Click
        TreeView_accounts.Focus()
    End Sub

    Private Sub Bt_Save_Click(sender As System.Object, e As System.EventArgs) Handles Bt_Save.Click

        ' The name is saved first, and the node's text is then changed in place, which keeps the
        ' tree's expansion state without a rebuild.
        SaveAccountName(tx_e_AccountID.Text, tx_e_AccountName.Text)
        'Update Treeview_accounts
        MessageBox.Show("Name of Account has been saved", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, False)
        Button_cancelEdit_Click(sender, e)
        Me.AccountsTableAdapter.Fill(Me.DataSet_accounts.accounts)
        TreeView_accounts.SelectedNode.Text = tx_e_AccountName.Text
        TreeView_accounts.Focus()
    End Sub


    Private Sub tx_AccountName_KeyDown(sender As Object, e As KeyEventArgs) Handles tx_AccountName.KeyDown
        ' Right arrow in an empty name box returns focus to the tree.
        If tx_AccountName.Text.Trim().Length = 0 And e.KeyCode = Keys.Right Then
            TreeView_accounts.Focus()
        End If
    End Sub

    Private Sub tx_AccountName_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tx_AccountName.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            ' A blank name is never submitted through Enter.
            If tx_AccountName.Text.Trim().Length > 0 Then
                Bt_NewAccountSave_Click(sender, e)
            End If

        End If

        If e.KeyChar = ChrW(Keys.Escape) Then
            TreeView_accounts.Focus()
        End If
    End Sub

    Private Sub TreeView_accounts_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TreeView_accounts.KeyPress

        If e.KeyChar = ChrW(Keys.Return) Then
            tx_AccountName.Focus()
        End If
        'delete
        If e.KeyChar = ChrW(127) Then
            UpdateGroupbox_edit()
            Bt_Delete_account_Click(sender, e)
        End If
    End Sub

    Private Sub tx_e_AccountName_TextChanged(sender As System.Object, e As System.EventArgs) Handles tx_e_AccountName.TextChanged
        ' Save is shown and enabled only while the trimmed text differs from the original name.
        If tx_e_AccountName.Text.Trim() <> tx_e_AccountName_bk.Text.Trim() Then
            Bt_Save.Visible = True
            Bt_Save.Enabled = True
        Else
            Bt_Save.Visible = False
            Bt_Save.Enabled = False
        End If
    End Sub

    Private Sub Bt_Delete_account_Click(sender As System.Object, e As System.EventArgs) Handles Bt_Delete_account.Click
        ' chack the account has any voucher 
        If AccountHasVoucher(tx_e_AccountID.Text) = True Then

            MessageBox.Show("حساب: " & vbCrLf & tx_e_AccountName_bk.Text & vbCrLf & " دارای سند ثبت شده است و قابل حذق نمی باشد", "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading, False)
        Else
            Dim v_chack As DialogResult
            ' No (Button2) is the default button, so pressing Enter does not confirm the delete.
            v_chack = MessageBox.Show("از حذف حساب: " & vbCrLf & tx_e_AccountName_bk.Text & vbCrLf & " اطمینان دارید؟", "", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading, False)
            ' AndAlso ensures DeleteAccountByID runs only after Yes, and the node is removed from
            ' the tree only when that call reports success.
            If v_chack = Windows.Forms.DialogResult.Yes AndAlso DeleteAccountByID(tx_e_AccountID.Text) = True Then
                ' update dataset
                Me.AccountsTableAdapter.Fill(Me.DataSet_accounts.accounts)
                MessageBox.Show("حساب: " & vbCrLf & tx_e_AccountName_bk.Text & vbCrLf & " حذف شد", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading, False)
                TreeView_accounts.SelectedNode.Remove()
                TreeView_accounts.Focus()
            End If
        End If

    End Sub

    Private Sub TreeView_accounts_KeyDown(sender As Object, e As KeyEventArgs) Handles TreeView_accounts.KeyDown
        If e.KeyCode = Keys.Delete Then
            ' Unlike the KeyPress path, this relies on the edit panel already matching the
            ' selected node.
            Bt_Delete_account_Click(sender, e)
        End If

        If e.KeyCode = Keys.Insert Then
            tx_AccountCode.Text = LastIDforAccounts_modern(tx_ParentCode.Text)
            tx_AccountName.Focus()
        End If
    End Sub

    Private Sub TextBox_search_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox_search.TextChanged
        ' Turning the timer off and on restarts its interval, so the search runs only once typing
        ' pauses for a full tick; a blank box cancels any pending search.
        Timer1.Enabled = False
        If TextBox_search.Text.Trim().Length > 0 Then
            Timer1.Enabled = True
        Else
            Timer1.Enabled = False
        End If
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        TreeView_accounts.CollapseAll()
        ' All nodes, at every level, are reset to white and unchecked here.
        ResetSearchMarks(TreeView_accounts.Nodes)
        ' search accounts with Find Method in treeview
        For i = 0 To DataSet_accounts.accounts.Count - 1
            Dim snodes() As TreeNode
            Dim serchstr As String
            serchstr = DataSet_accounts.accounts(i).id.ToString()
            ' If an id has no node, snodes is empty and indexing it throws; the empty Catch
            ' absorbs this so the loop carries on.
            snodes = TreeView_accounts.Nodes.Find(serchstr, True)
            Try
                If snodes(0).Text.Length > 0 Then
                    ' Every found node is selected in turn, and with CheckBox1 checked each
                    ' selection runs AfterSelect, so the panels end up showing the last account
                    ' processed.
                    TreeView_accounts.SelectedNode = snodes(0)
                    ' Contains is case-sensitive, so a search only marks names that contain the
                    ' typed text exactly, after both are trimmed.
                    If TreeView_accounts.SelectedNode.Text.Trim().Contains(TextBox_search.Text.Trim()) Then
                        TreeView_accounts.SelectedNode.Checked = True
                        TreeView_accounts.SelectedNode.BackColor = Color.Green
                        TreeView_accounts.SelectedNode.Expand()
                    End If


                End If


            Catch ex As Exception

            End Try

        Next i
        ' Disabling the timer here makes each search run once.
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Recurses through child collections so nested matches from an earlier search are cleared too.
    ''' </summary>
    Private Sub ResetSearchMarks(nodes As TreeNodeCollection)
        For Each n As TreeNode In nodes
            n.BackColor = Color.White
            n.Checked = False
            ResetSearchMarks(n.Nodes)
        Next
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim path As String = "d:\e_accSQL.txt"

        ' Ensure that the target does not exist.
        If (System.IO.File.Exists(path)) Then
            ' The old file is deleted first, so the Exists check below is normally false and a
            ' fresh file is written each time.
            System.IO.File.Delete(path)
        End If
        Dim c_rec As Integer = DataSet_accounts.accounts.Count - 1
        ' Create a file to write to.
        If Not File.Exists(path) Then

            ' Create a new file.
            Using sw As StreamWriter = File.CreateText(path)

                For i = 0 To c_rec

                    ' Each line is a quoted string ending in + _, the form of a line-continued
                    ' Visual Basic string concatenation. Single quotes in names are doubled for
                    ' SQL, so a name of Shop's is written as 'Shop''s'.
                    sw.WriteLine(""" insert into accounts (accname, id ,parent, acclevel, acctype) values('" + DataSet_accounts.accounts.Rows(i).Item("accname").ToString().Replace("'", "''") + "', " + DataSet_accounts.accounts.Rows(i).Item("id").ToString + ", " + DataSet_accounts.accounts.Rows(i).Item("parent").ToString + "," + DataSet_accounts.accounts.Rows(i).Item("acclevel").ToString + "," + DataSet_accounts.accounts.Rows(i).Item("acctype").ToString + ")"" + _")
                Next
            End Using
        End If
        MsgBox("Export has been finished")
    End Sub

    Private Sub RadioButton_inventory_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_inventory.CheckedChanged
        radiobutton()
    End Sub

    ''' <summary>
    ''' Keeps at most one detail type checked, testing cash, customer, inventory and vendor in that
    ''' order. Clearing the other buttons raises their CheckedChanged, which calls back in here, but
    ''' by then only one button is checked, so nothing further changes.
    ''' </summary>
    Sub radiobutton()
        If RadioButton_cashAccount.Checked Then
            RadioButton_CustomerAccount.Checked = False
            RadioButton_inventory.Checked = False
            RadioButton_vendorAccount.Checked = False

        ElseIf RadioButton_CustomerAccount.Checked Then
            RadioButton_cashAccount.Checked = False
            RadioButton_inventory.Checked = False
            RadioButton_vendorAccount.Checked = False
        ElseIf RadioButton_inventory.Checked Then
            RadioButton_cashAccount.Checked = False
            RadioButton_CustomerAccount.Checked = False
            RadioButton_vendorAccount.Checked = False
        ElseIf RadioButton_vendorAccount.Checked Then
            RadioButton_cashAccount.Checked = False
            RadioButton_CustomerAccount.Checked = False
            RadioButton_inventory.Checked = False

        End If
    End Sub

    Private Sub RadioButton_cashAccount_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_cashAccount.CheckedChanged
        radiobutton()
    End Sub

    Private Sub RadioButton_vendorAccount_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_vendorAccount.CheckedChanged
        radiobutton()
    End Sub

    Private Sub RadioButton_CustomerAccount_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_CustomerAccount.CheckedChanged
        radiobutton()
    End Sub

End Class
End Namespace
