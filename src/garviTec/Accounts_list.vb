' Account picker form: it loads accounts from the company data file into a tree of up to three
' levels, with an optional Top Hits group first, and lets the user narrow the tree by typing. Load
' points the table adapter at companydatafile, removes incomplete rows, fills the accounts table
' for the chosen accounttypes, and builds the tree through fulfill only while extracttree is
' False. Typed text reaches TextBox1, either directly or from tree keypresses. Its TextChanged
' handler first clears highlights with collapser, then runs the three find_expand functions so
' matches are highlighted. Choosing a leaf or Top Hits entry stores its key and name in the shared
' fields and closes the form; the Enter path also increments the account's hits.
Namespace garviTec
Public Class Accounts_list
    ''' <summary>
    ''' Direction used when Enter collapses an open group: True moves to the previous visible node,
    ''' False to the next. It flips only when the collapsed node is first or at the last root index.
    ''' </summary>
    Public upmove As Boolean
    ''' <summary>
    ''' Picks the fill query in Load, so it must be set before the form loads: 0 fills all accounts,
    ''' 1 uses FillByCharges, 2 uses FillByAccountsReceivable.
    ''' </summary>
    Public accounttypes As Integer = 0
    ''' <summary>
    ''' Shared so the caller can still read the chosen INTERNAL key and its display text after the
    ''' form has closed.
    ''' </summary>
    Public Shared selectedaccount As Integer
    Public Shared selectaccountname As String
    Public Shared selectedinternal As Decimal
    ''' <summary>
    ''' Row count of the filled accounts table, set on every Load.
    ''' </summary>
    Public Shared accountscounts As Integer

    Private Sub Accounts_list_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' The same q and - shortcut is also handled in the tree's KeyPress handler.
        If e.KeyChar = "q" Or e.KeyChar = "-" Then
            Accounts.Show()
        End If
    End Sub


    Private Sub Accounts_list_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        upmove = False
        ' rtol picks both direction and wording: a left-to-right layout with 9 pt text, or a
        ' right-to-left mirrored layout with 12 pt text and a Persian title.
        If Not rtol Then
            MyBase.RightToLeft = Windows.Forms.RightToLeft.No
            Me.RightToLeft = Windows.Forms.RightToLeft.No
            TreeView_accounts.RightToLeft = Windows.Forms.RightToLeft.No
            TreeView_accounts.RightToLeftLayout = False
            TreeView_accounts.Font = New Font("Arial", 9)
            Me.Text = "Select Account"

        Else
            MyBase.RightToLeft = Windows.Forms.RightToLeft.Yes
            TreeView_accounts.RightToLeft = Windows.Forms.RightToLeft.Yes
            TreeView_accounts.RightToLeftLayout = True
            TreeView_accounts.Font = New Font("Arial", 12)
            Me.Text = "انتخاب حساب"
        End If
        Dim myconnectionstring As String = "Data Source=" & companydatafile
        ' Rows lacking INTERNAL or NAME are purged before filling, because fulfill keys every node
        ' by INTERNAL and reads NAME.
        sql_cmd_datafile("delete from accounts where internal is NULL OR name is null;")
        ' The connection is closed before its ConnectionString is replaced, since ADO.NET only
        ' allows that change on a closed connection.
        AccountsTableAdapter.Connection.Close()
        AccountsTableAdapter.Connection.ConnectionString = myconnectionstring
        AccountsTableAdapter.Connection.Open()
        Select Case accounttypes
            Case 0
                Me.AccountsTableAdapter.Fill(Me.Data_tablesDataSet_accounts.accounts)
            Case 1
                Me.AccountsTableAdapter.FillByCharges(Me.Data_tablesDataSet_accounts.accounts)
            Case 2
                Me.AccountsTableAdapter.FillByAccountsReceivable(Me.Data_tablesDataSet_accounts.accounts)
                Me.Text = "Select a Customer by Press Enter or DB Click"
        End Select
        ' Counted after the fill, so it reflects the accounttypes filter rather than the whole
        ' table.
        accountscounts = Me.Data_tablesDataSet_accounts.accounts.Count

        ' The flag is set before fulfill runs, so a second Load skips the rebuild while
        ' extracttree stays True.
        If Not extracttree Then
            extracttree = True
            fulfill()
        End If
        ' Leftover search text is reapplied through the TextChanged handler, so its highlights
        ' come back on reload.
        If TextBox1.Text.Length > 0 Then
            Me.TextBox1_TextChanged(e, e)
        Else
            TreeView_accounts.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the tree from the two datasets: Top Hits first, then one pass per level, so every
    ''' parent node exists before its children look it up by key.
    ''' </summary>
    Sub fulfill()
        Dim mytext As String
        TreeView_accounts.Nodes.Clear()

        Me.AccountsTableAdapter.FillByHits(Me.Data_tablesDataSet_accounts_hits.accounts)
        If Me.Data_tablesDataSet_accounts_hits.accounts.Count > 0 Then
            ' The Top Hits group is keyed "TopHits", which is not numeric, so it never matches an
            ' account's INTERNAL key; its children are keyed INTERNAL plus "th", and the Enter handler
            ' depends on that suffix.
            TreeView_accounts.Nodes.Add("TopHits", "Top Hits")
            TreeView_accounts.Nodes("TopHits").NodeFont = _
                        New Drawing.Font(TreeView_accounts.Font, Drawing.FontStyle.Bold)
            TreeView_accounts.Nodes("TopHits").ForeColor = Color.BurlyWood
            TreeView_accounts.Nodes("TopHits").BackColor = Color.Violet
            ' Up to five hit rows are all listed; with six or more only rows 0 to 4 are listed,
            ' in the order FillByHits returns.
            If Me.Data_tablesDataSet_accounts_hits.accounts.Count - 1 < 5 Then
                For i As Integer = 0 To Me.Data_tablesDataSet_accounts_hits.accounts.Count - 1
                    TreeView_accounts.Nodes("TopHits").Nodes.Add(Me.Data_tablesDataSet_accounts_hits.accounts.Item(i).INTERNAL.ToString & "th", Me.Data_tablesDataSet_accounts_hits.accounts.Item(i).NAME.ToString)
                Next
            Else
                For i As Integer = 0 To 4
                    TreeView_accounts.Nodes("TopHits").Nodes.Add(Me.Data_tablesDataSet_accounts_hits.accounts.Item(i).INTERNAL.ToString & "th", Me.Data_tablesDataSet_accounts_hits.accounts.Item(i).NAME.ToString)
                Next

            End If
        End If
        ' A row whose LEVEL is outside 0 to 2 matches none of the three passes and never appears
        ' in the tree.
        For lvl As Integer = 0 To 2
            For acnt As Integer = 0 To Me.Data_tablesDataSet_accounts.accounts.Count - 1
                If Me.Data_tablesDataSet_accounts.accounts.Item(acnt).LEVEL = lvl Then
                    If lvl = 0 Then
                        mytext = ""
                        ' Label choice: NAME is used unless it trims to empty, then FaNAME; in
                        ' rtol mode the order is reversed. For example, NAME "  " with FaNAME set
                        ' shows FaNAME.
                        If Not rtol Then
                            mytext = Me.Data_tablesDataSet_accounts.accounts.Item(acnt).NAME
                            If mytext.Trim.Length = 0 Then
                                mytext = Me.Data_tablesDataSet_accounts.accounts.Item(acnt).FaNAME
                            End If
                        Else
                            mytext = Me.Data_tablesDataSet_accounts.accounts.Item(acnt).FaNAME
                            If mytext.Trim.Length = 0 Then
                                mytext = Me.Data_tablesDataSet_accounts.accounts.Item(acnt).NAME
                            End If
                        End If

                        TreeView_accounts.Nodes.Add(Me.Data_tablesDataSet_accounts.accounts.Item(acnt).INTERNAL.ToString, _
                                                    mytext)
                        TreeView_accounts.Nodes(Me.Data_tablesDataSet_accounts.accounts.Item(acnt).INTERNAL.ToString).NodeFont = _
                            New Drawing.Font(TreeView_accounts.Font, Drawing.FontStyle.Bold)
                    ElseIf lvl = 1 Then
                        ' A level-1 row hangs under the root node whose key equals its upid.
                        Dim my_upid As Decimal = Me.Data_tablesDataSet_accounts.accounts.Item(acnt).upid
                        Dim mytext_ As String = ""
                        If Not rtol Then

                            mytext_ = Me.Data_tablesDataSet_accounts.accounts.Item(acnt).NAME
                            If mytext_.Trim.Length = 0 Then
                                mytext_ = Me.Data_tablesDataSet_accounts.accounts.Item(acnt).FaNAME
                            End If
                        Else
                            mytext_ = Me.Data_tablesDataSet_accounts.accounts.Item(acnt).FaNAME
                            If mytext_.Trim.Length = 0 Then
                                mytext_ = Me.Data_tablesDataSet_accounts.accounts.Item(acnt).NAME
                            End If
                        End If

                        Dim mykey As String = Me.Data_tablesDataSet_accounts.accounts.Item(acnt).INTERNAL.ToString
                        TreeView_accounts.Nodes(my_upid.ToString).Nodes.Add(mykey, mytext_)
                    ElseIf lvl = 2 Then
                        Dim myinternal As Decimal = Me.Data_tablesDataSet_accounts.accounts.Item(acnt).INTERNAL
                        ' For a level-2 row, upidfinder(myinternal, 2) supplies the root key and
                        ' upid supplies the middle node key; both must already be in the tree from
                        ' the earlier passes.
                        Dim my_uppid As Decimal = upidfinder(myinternal, 2)
                        Dim my_upid As Decimal = Me.Data_tablesDataSet_accounts.accounts.Item(acnt).upid
                        Dim mytext_ As String = ""
                        If Not rtol Then
                            mytext_ = Me.Data_tablesDataSet_accounts.accounts.Item(acnt).NAME
                            If mytext_.Trim.Length = 0 Then
                                mytext_ = Me.Data_tablesDataSet_accounts.accounts.Item(acnt).FaNAME
                            End If
                        Else
                            mytext_ = Me.Data_tablesDataSet_accounts.accounts.Item(acnt).FaNAME
                            If mytext_.Trim.Length = 0 Then
                                mytext_ = Me.Data_tablesDataSet_accounts.accounts.Item(acnt).NAME
                            End If
                        End If

                        Dim mykey As String = Me.Data_tablesDataSet_accounts.accounts.Item(acnt).INTERNAL.ToString
                        TreeView_accounts.Nodes(my_uppid.ToString).Nodes(my_upid.ToString).Nodes.Add(mykey, _
                                                                                              mytext_)
                    End If
                End If
            Next
        Next

    End Sub

    Private Sub TreeView_accounts_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TreeView_accounts.DoubleClick
        ' Only level-2 leaves are chosen here. Top Hits children sit at level 1, so a double-click
        ' on them does nothing, and this path does not update hits.
        If TreeView_accounts.SelectedNode.Level = 2 Then
            ' Name is a key string, implicitly converted to Integer on assignment.
            selectedaccount = TreeView_accounts.SelectedNode.Name
            selectaccountname = TreeView_accounts.SelectedNode.Text
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Case-insensitive substring search of root labels against the trimmed TextBox1 text; only the
    ''' first matching root is selected, highlighted and expanded.
    ''' </summary>
    Function find_expand_type(ByVal typename As String) As Boolean
        For xx As Integer = 0 To TreeView_accounts.Nodes.Count - 1
            ' For example, "cash" matches the label "Petty Cash" because both sides are lowercased
            ' before IndexOf.
            If (TreeView_accounts.Nodes(xx).Text.Trim.ToLower.IndexOf(TextBox1.Text.Trim.ToLower) > -1) Then
                TreeView_accounts.SelectedNode = TreeView_accounts.Nodes(xx)
                TreeView_accounts.SelectedNode.BackColor = Color.Yellow
                TreeView_accounts.SelectedNode.Expand()

                Exit For
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Unlike the root search, every matching second-level node is highlighted; SelectedNode ends
    ''' on the last match in tree order.
    ''' </summary>
    Function find_expand_group(ByVal typename As String) As Boolean
        For xx As Integer = 0 To TreeView_accounts.Nodes.Count - 1
            For yy As Integer = 0 To TreeView_accounts.Nodes(xx).Nodes.Count - 1

                If (TreeView_accounts.Nodes(xx).Nodes(yy).Text.Trim.ToLower.IndexOf(TextBox1.Text.Trim.ToLower) > -1) Then
                    TreeView_accounts.SelectedNode = TreeView_accounts.Nodes(xx).Nodes(yy)
                    TreeView_accounts.SelectedNode.BackColor = Color.Yellow
                    TreeView_accounts.SelectedNode.Expand()
                End If
            Next
        Next
        Return True
    End Function

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' KeyPress fires before the character is applied. With text "a", Backspace still sees
        ' length 1 and does not collapse here; the TextChanged handler that follows handles it.
        If e.KeyChar = "&" Or e.KeyChar = Chr(13) Then
            TreeView_accounts.Focus()
        End If
        If e.KeyChar = Chr(8) Then

            If TextBox1.Text.Trim.Length = 0 Then
                Me.TreeView_accounts.Visible = False
                collapser()
                Me.TreeView_accounts.Visible = True
            End If

        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' The tree is hidden while highlights are reset and reapplied, then shown once at the end.
        Me.TreeView_accounts.Visible = False
        collapser()
        ' Search order matters: find_expand_account runs last, so any matching leaf overrides the
        ' group and root selections made before it.
        If TextBox1.Text.Trim.Length > 0 Then
            find_expand_type(TextBox1.Text)
            find_expand_group(TextBox1.Text)
            find_expand_account(TextBox1.Text)
        End If

        Me.TreeView_accounts.Visible = True
        TreeView_accounts.Refresh()
        TreeView_accounts.Focus()
    End Sub

    ''' <summary>
    ''' Resets every node on all three levels to a white background, then collapses the whole tree.
    ''' </summary>
    Sub collapser()
        For xx As Integer = 0 To TreeView_accounts.Nodes.Count - 1
            ' Each node is reached by making it the SelectedNode, so after this loop the selection
            ' rests on the last node touched.
            TreeView_accounts.SelectedNode = TreeView_accounts.Nodes(xx)
            TreeView_accounts.SelectedNode.BackColor = Color.White
        Next
        For xx As Integer = 0 To TreeView_accounts.Nodes.Count - 1
            For yy As Integer = 0 To TreeView_accounts.Nodes(xx).Nodes.Count - 1

                TreeView_accounts.SelectedNode = TreeView_accounts.Nodes(xx).Nodes(yy)
                TreeView_accounts.SelectedNode.BackColor = Color.White
            Next
        Next
        For xx As Integer = 0 To TreeView_accounts.Nodes.Count - 1
            For yy As Integer = 0 To TreeView_accounts.Nodes(xx).Nodes.Count - 1
                For zz As Integer = 0 To TreeView_accounts.Nodes(xx).Nodes(yy).Nodes.Count - 1
                    TreeView_accounts.SelectedNode = TreeView_accounts.Nodes(xx).Nodes(yy).Nodes(zz)
                    TreeView_accounts.SelectedNode.BackColor = Color.White
                Next

            Next
        Next
        TreeView_accounts.CollapseAll()
    End Sub

    Private Sub TreeView_accounts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TreeView_accounts.KeyPress
        ' Character codes 46 and 8 remove one character from the search text, which fires
        ' TextChanged and re-runs the search; on empty text the tree is just reset.
        If Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            If TextBox1.Text.Length > 0 Then
                TextBox1.Text = TextBox1.Text.Substring(0, TextBox1.Text.Length - 1)
            Else
                Me.TreeView_accounts.Visible = False
                collapser()
                Me.TreeView_accounts.Visible = True
            End If
        End If
        ' Only codes 65 to 254 are appended, so digits, space and most punctuation typed in the
        ' tree never reach the search. For example, "a" (97) is appended, "5" (53) is not, and "q"
        ' (113) is appended as well as opening Accounts below.
        If Asc(e.KeyChar) > 64 And Asc(e.KeyChar) < 255 Then
            TextBox1.Text = TextBox1.Text & e.KeyChar
        End If

        If e.KeyChar = Chr(13) Then
            ' Top Hits children carry the "th" key suffix. Stripping it gives back the numeric
            ' INTERNAL, for example "1203th" gives 1203.
            If TreeView_accounts.SelectedNode.Name.Contains("th") Then
                Dim mylocalaccount As Integer = Int(TreeView_accounts.SelectedNode.Name.Replace("th", "").Trim)
                selectedaccount = mylocalaccount
                selectaccountname = TreeView_accounts.SelectedNode.Text
                ' Hits are read, incremented and written back. A stored count of 4 becomes "update
                ' accounts set hits=5 where internal=…".
                Dim myhits As Integer = sql_internal2hits(selectedaccount)
                myhits = myhits + 1
                sql_cmd_datafile("update accounts set hits=" & myhits.ToString & " where internal=" & selectedaccount.ToString)
                Me.Close()
            ElseIf TreeView_accounts.SelectedNode.Level < 2 And TreeView_accounts.SelectedNode.IsExpanded Then
                TreeView_accounts.SelectedNode.Collapse()
                If TreeView_accounts.SelectedNode.Index = 0 Then
                    upmove = False
                End If
                If TreeView_accounts.SelectedNode.Index = TreeView_accounts.Nodes.Count - 1 Then
                    upmove = True
                End If
                If upmove Then
                    TreeView_accounts.SelectedNode = TreeView_accounts.SelectedNode.PrevVisibleNode
                Else
                    TreeView_accounts.SelectedNode = TreeView_accounts.SelectedNode.NextVisibleNode
                End If
            ElseIf TreeView_accounts.SelectedNode.Level < 2 And Not TreeView_accounts.SelectedNode.IsExpanded Then
                ' Together with the previous branch, this covers every level-0 and level-1 node,
                ' whether expanded or not.
                TreeView_accounts.SelectedNode.Expand()

            ElseIf TreeView_accounts.SelectedNode.Level = 0 And TreeView_accounts.SelectedNode.IsExpanded Then

                TreeView_accounts.SelectedNode.FirstNode.Expand()

            Else
                ' Reached for level-2 leaves: the choice is recorded, its hits incremented as in
                ' the Top Hits branch, and the form closed.
                selectedaccount = TreeView_accounts.SelectedNode.Name
                selectaccountname = TreeView_accounts.SelectedNode.Text

                Dim myhits As Integer = sql_internal2hits(selectedaccount)
                myhits = myhits + 1
                sql_cmd_datafile("update accounts set hits=" & myhits.ToString & " where internal=" & selectedaccount.ToString)

                Me.Close()
            End If
        End If
        If e.KeyChar = "q" Or e.KeyChar = "-" Then
            Accounts.Show()
        End If
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Accounts.Show()


    End Sub

    ''' <summary>
    ''' Scans all leaves in reverse, so every match is highlighted and the selection ends on the
    ''' first matching leaf in top-down order.
    ''' </summary>
    Function find_expand_account(ByVal typename As String) As Boolean
        Dim myfound As Boolean = False
        For xx As Integer = TreeView_accounts.Nodes.Count - 1 To 0 Step -1
            For yy As Integer = TreeView_accounts.Nodes(xx).Nodes.Count - 1 To 0 Step -1
                For zz As Integer = TreeView_accounts.Nodes(xx).Nodes(yy).Nodes.Count - 1 To 0 Step -1
                    If (TreeView_accounts.Nodes(xx).Nodes(yy).Nodes(zz).Text.Trim.ToLower.IndexOf(TextBox1.Text.Trim.ToLower) > -1) Then
                        TreeView_accounts.SelectedNode = TreeView_accounts.Nodes(xx).Nodes(yy).Nodes(zz)
                        TreeView_accounts.SelectedNode.BackColor = Color.Yellow
                        TreeView_accounts.SelectedNode.Expand()

                    End If
                Next
            Next
        Next

        Return True
    End Function

    Private Sub TreeView_accounts_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView_accounts.AfterSelect

    End Sub
End Class
End Namespace
