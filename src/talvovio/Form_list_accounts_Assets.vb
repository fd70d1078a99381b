' Loads the asset accounts into a dataset, shows them as a tree, and lets the user pick one
' account. On load, the table adapter is pointed at the active connection, filled, and the tree
' builder runs on the filled rows. Selecting a deep enough node copies its id and name into the
' text boxes. Pressing Enter ticks the check box and closes the form.
Namespace talvovio
Public Class Form_list_accounts_Assets
    Private Sub Form_list_accounts_Assets_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string can only be changed while the connection is closed, so it is
        ' closed before reassigning.
        AccountsTableAdapter.Connection.Close()
        AccountsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        AccountsTableAdapter.Connection.Open()
        AccountsTableAdapter.FillByAssets(Me.DataSet_accounts.accounts)
        AccountsTableAdapter.Connection.Close()
        ' The tree is built right away so it matches the rows just filled.
        Call Bt_TreeDesign_Click(sender, e)
    End Sub

    Private Sub Bt_TreeDesign_Click(sender As Object, e As EventArgs) Handles Bt_TreeDesign.Click

        ' The tree stays hidden while it is cleared and rebuilt, and is shown again at the end.
        TreeView_accounts.Visible = False

        TreeView_accounts.Nodes.Clear()
        ' Rows are taken in table order, so a child is attached only if its parent row came
        ' earlier. For example, a row with parent 5 that precedes the row with id 5 finds no node
        ' and is dropped.
        For i As Integer = 0 To DataSet_accounts.accounts.Count - 1
            If DataSet_accounts.accounts.Rows(i)("parent") = 0 Then
                TreeView_accounts.Nodes.Add(DataSet_accounts.accounts.Rows(i)("id").ToString, DataSet_accounts.accounts.Rows(i)("accname"))
                TreeView_accounts.SelectedNode = TreeView_accounts.Nodes(TreeView_accounts.Nodes.Count - 1)
                TreeView_accounts.SelectedNode.ForeColor = Color.Gray

            Else
                Dim XX = DataSet_accounts.accounts.Rows(i)("parent").ToString
                ' Nodes are keyed by Name, which holds the id as text, and the search covers every
                ' depth.
                Dim SP() As TreeNode = TreeView_accounts.Nodes.Find(XX, True)
                If SP.Length > 0 Then
                    Dim xi As Integer : xi = 0
                    Do
                        TreeView_accounts.SelectedNode = SP(xi)
                        If TreeView_accounts.SelectedNode.Index > -1 Then Exit Do
                        xi += 1
                    Loop

                    Dim mytreenode As New TreeNode
                    mytreenode.Text = DataSet_accounts.accounts.Rows(i)("accname")
                    mytreenode.Name = DataSet_accounts.accounts.Rows(i)("id").ToString
                    ' Level 1 rows become gray "folder" nodes and deeper rows become highlighted
                    ' "accounts" nodes. Any other level keeps the default look and no tag.
                    If DataSet_accounts.accounts.Rows(i)("acclevel") = 1 Then
                        mytreenode.ForeColor = Color.Gray
                        mytreenode.Tag = "folder"
                    End If

                    If DataSet_accounts.accounts.Rows(i)("acclevel") > 1 Then
                        mytreenode.ForeColor = Color.Black
                        mytreenode.BackColor = Color.LightGray
                        mytreenode.Tag = "accounts"
                    End If
                    TreeView_accounts.SelectedNode.Nodes.Add(mytreenode)
                End If
            End If
        Next
        TreeView_accounts.ExpandAll()

        If TreeView_accounts.Nodes.Count > 0 Then
            TreeView_accounts.SelectedNode = TreeView_accounts.Nodes(0)
        End If

        TreeView_accounts.Visible = True
        TreeView_accounts.Focus()

    End Sub

    Private Sub TreeView_accounts_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView_accounts.AfterSelect
        ' Roots are level 0, so only nodes two steps below a root fill the fields.
        If TreeView_accounts.SelectedNode.Level > 1 Then
            TextBox_accountID.Text = TreeView_accounts.SelectedNode.Name
            TextBox_AccountName.Text = TreeView_accounts.SelectedNode.Text
        End If
    End Sub

    Private Sub TreeView_accounts_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles TreeView_accounts.MouseDoubleClick

    End Sub

    Private Sub TreeView_accounts_KeyDown(sender As Object, e As KeyEventArgs) Handles TreeView_accounts.KeyDown

        If e.KeyCode = Keys.Delete Then
        End If
        If e.KeyCode = Keys.Down Then
        End If
        If e.KeyCode = Keys.Insert Then
        End If

    End Sub

    Private Sub TextBox_search_TextChanged(sender As Object, e As EventArgs) Handles TextBox_search.TextChanged
        ' Turning the timer off before turning it back on restarts its interval on each keystroke.
        ' Blank or whitespace-only text leaves it off.
        Timer1.Enabled = False
        If TextBox_search.Text.Trim.Length > 0 Then
            Timer1.Enabled = True
        Else
            Timer1.Enabled = False
        End If
    End Sub

    Private Sub TreeView_accounts_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TreeView_accounts.KeyPress
        If e.KeyChar = Chr(13) Then
            ' The box is ticked before closing so that an Enter press can be told apart from other
            ' ways of closing the form.
            CheckBox_selected.Checked = True
            Me.Close()
        End If
    End Sub
End Class
End Namespace
