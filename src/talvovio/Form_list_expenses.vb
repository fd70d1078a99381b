' A picker dialog for expense accounts. On load it points the accounts adapter at the active
' database, fills two account tables, and builds a tree from the first one: rows with parent 0
' become gray roots, and every other row is hung under the node whose Name equals its parent id.
' Pressing Enter in the tree, the ID box or the grid, or double-clicking a grid row, puts an id
' and a name into the two text boxes, checks CheckBox_selected and closes the form, so the caller
' reads the choice from those controls. Entering and leaving grid rows highlights and unhighlights
' the matching tree node.
Namespace talvovio
Public Class Form_list_expenses

    Private Sub Form_list_expenses_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        CheckBox_loaded.Checked = False

        ' The connection is closed before its string is replaced, because a connection string
        ' cannot be changed while the connection is open.
        AccountsTableAdapter.Connection.Close()
        AccountsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        AccountsTableAdapter.Connection.Open()

        AccountsTableAdapter.FillByExpenses(DataSet_accounts.accounts)
        AccountsTableAdapter.FillByExpenses_Level2andUP(DataSet_accounts1.accounts)
        AccountsTableAdapter.Connection.Close()

        ' The tree is built by calling the button handler directly, so load and a manual redesign
        ' share one path.
        Bt_TreeDesign_Click(sender, e)

    End Sub
    Private Sub Bt_TreeDesign_Click(sender As Object, e As EventArgs) Handles Bt_TreeDesign.Click
        TreeView_accounts.Visible = False
        TreeView_accounts.Nodes.Clear()

        ' This is the last row index, so an empty table gives -1 and the loop never runs.
        Dim RowCount As Integer = DataSet_accounts.accounts.Count - 1
        Dim FoundNodes() As TreeNode
        Dim FoundNodeName As String


        Dim childNode As TreeNode

        For i As Integer = 0 To RowCount

            ' A child can only attach to a parent already in the tree, so rows must come ordered
            ' with parents first; a row whose parent id is not found yet is skipped.
            If DataSet_accounts.accounts.Rows(i)("parent") = 0 Then
                TreeView_accounts.Nodes.Add(DataSet_accounts.accounts.Rows(i)("id").ToString, DataSet_accounts.accounts.Rows(i)("accname"))
                TreeView_accounts.SelectedNode = TreeView_accounts.Nodes(TreeView_accounts.Nodes.Count - 1)
                TreeView_accounts.SelectedNode.ForeColor = Color.Gray
                Continue For
            End If

            FoundNodeName = DataSet_accounts.accounts.Rows(i)("parent").ToString
            ' Find matches on node Name, which holds the account id as a string, and searches all
            ' depths.
            FoundNodes = TreeView_accounts.Nodes.Find(FoundNodeName, True)
            If FoundNodes.Length > 0 Then
                Dim j As Integer = 0
                ' Takes the first found node with a non-negative Index as the parent.
                Do While True
                    TreeView_accounts.SelectedNode = FoundNodes(j)
                    If TreeView_accounts.SelectedNode.Index > -1 Then
                        Exit Do
                    Else
                        j += 1
                    End If
                Loop

                childNode = New TreeNode()
                childNode.Text = DataSet_accounts.accounts.Rows(i)("accname")
                childNode.Name = DataSet_accounts.accounts.Rows(i)("id").ToString

                ' Level 1 rows become gray folders and deeper rows become blue accounts; a row
                ' with a level below 1 keeps the default color and gets no tag.
                If DataSet_accounts.accounts.Rows(i)("acclevel") = 1 Then
                    childNode.ForeColor = Color.Gray
                    childNode.Tag = "folder"
                End If
                If DataSet_accounts.accounts.Rows(i)("acclevel") > 1 Then
                    childNode.ForeColor = Color.Blue
                    childNode.Tag = "accounts"
                End If

                TreeView_accounts.SelectedNode.Nodes.Add(childNode)
            End If

        Next

        TreeView_accounts.ExpandAll()
        ' The first child of the first root is selected when there is one.
        If TreeView_accounts.Nodes.Count > 0 AndAlso TreeView_accounts.Nodes(0).Nodes.Count > 0 Then
            TreeView_accounts.SelectedNode = TreeView_accounts.Nodes(0).Nodes(0)
        End If
        TreeView_accounts.Visible = True
        DataGridView1.Focus()
    End Sub
    Private Sub TreeView_accounts_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView_accounts.AfterSelect
        ' Level is the node's depth (roots are 0), so only nodes two or more steps below a root
        ' fill the ID and name boxes.
        If TreeView_accounts.SelectedNode.Level > 1 Then
            TextBox_accountID.Text = TreeView_accounts.SelectedNode.Name
            TextBox_AccountName.Text = TreeView_accounts.SelectedNode.Text
            TextBox_accountID.Focus()
        End If

    End Sub
    Private Sub TextBox_search_TextChanged(sender As Object, e As EventArgs) Handles TextBox_search.TextChanged
        ' Disabling first restarts the countdown on every keystroke; text that is empty or only
        ' spaces leaves the timer off.
        Timer1.Enabled = False
        If TextBox_search.Text.Trim.Length > 0 Then
            Timer1.Enabled = True
        Else
            Timer1.Enabled = False
        End If
    End Sub

    Private Sub TreeView_accounts_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TreeView_accounts.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            ' Enter on a gray folder node moves the selection to its next sibling instead of
            ' choosing it.
            If TreeView_accounts.SelectedNode.ForeColor = Color.Gray Then
                TreeView_accounts.SelectedNode = TreeView_accounts.SelectedNode.NextNode
            End If
            e.KeyChar = ""

        End If

        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) AndAlso TextBox_accountID.Text > 0 Then
            e.KeyChar = ""
            CheckBox_selected.Checked = True
            Me.Close()
        End If
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        ' The grid's first column holds the account id and the second holds the name.
        TextBox_accountID.Text = DataGridView1.Rows(e.RowIndex).Cells(0).Value
        TextBox_AccountName.Text = DataGridView1.Rows(e.RowIndex).Cells(1).Value
        CheckBox_selected.Checked = True

        Me.Close()
    End Sub

    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim CurRow As Integer = DataGridView1.CurrentRow.Index
            TextBox_accountID.Text = DataGridView1.Rows(CurRow).Cells(0).Value
            TextBox_AccountName.Text = DataGridView1.Rows(CurRow).Cells(1).Value
            CheckBox_selected.Checked = True

            Me.Close()
        End If

        ' Right arrow in the name column moves focus back to the tree.
        If e.KeyCode = Keys.Right AndAlso DataGridView1.CurrentCell.ColumnIndex = 1 Then
            TreeView_accounts.Focus()
        End If

    End Sub

    Private Sub DataGridView1_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.RowEnter
        Dim FoundNode() As TreeNode
        ' The id in the grid's first cell is used as the tree node Name to find the same account.
        FoundNode = TreeView_accounts.Nodes.Find(DataGridView1.Rows(e.RowIndex).Cells(0).Value, True)

        If FoundNode.Length > 0 Then
            TreeView_accounts.SelectedNode = FoundNode(0)
            TreeView_accounts.SelectedNode.BackColor = Color.Aqua
            TreeView_accounts.SelectedNode.ForeColor = Color.Black
        End If
        TreeView_accounts.Refresh()
    End Sub

    Private Sub DataGridView1_RowLeave(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.RowLeave
        Dim FoundNode() As TreeNode
        FoundNode = TreeView_accounts.Nodes.Find(DataGridView1.Rows(e.RowIndex).Cells(0).Value, True)

        If FoundNode.Length > 0 Then
            TreeView_accounts.SelectedNode = FoundNode(0)
            ' Leaving a row paints its node white on blue, the account colors used when the tree
            ' is built.
            TreeView_accounts.SelectedNode.BackColor = Color.White
            TreeView_accounts.SelectedNode.ForeColor = Color.Blue
        End If
        TreeView_accounts.Refresh()
    End Sub

    Private Sub Form_list_expenses_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Shown fires after Load, so this box stays unchecked while the tree is first built and
        ' selected.
        CheckBox_loaded.Checked = True
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub TextBox_accountID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_accountID.KeyPress
        ' Enter here accepts whatever ID text is present, without checking it against the tree.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            CheckBox_selected.Checked = True
            Me.Close()
        End If
    End Sub

    Private Sub TextBox_accountID_TextChanged(sender As Object, e As EventArgs) Handles TextBox_accountID.TextChanged

    End Sub
End Class
End Namespace
