' Shows the accounts as a tree of up to three levels, with an optional Top Hits group above them,
' and lets the user pick one account; the choice is left in the shared fields selectedaccount and
' selectaccountname, and then the form closes. Load points the table adapter at the company data
' file and fills the accounts table. It then builds the tree once through fulfill. Text in
' TextBox1 is matched against node captions. Letters typed while the tree has focus are added to
' that text, so the tree is filtered as the user types. Picking an account with Enter also adds
' one to its hits column in the database.
Namespace garviTec
Public Class customers_list
    ''' <summary>
    ''' Holds the direction the Enter-collapse step moves the selection in: True moves up, False
    ''' moves down. It persists between key presses and is reset to False on each load.
    ''' </summary>
    Public upmove As Boolean
    ''' <summary>
    ''' Set from the chosen node's Name, which is the account's INTERNAL value as text, so the
    ''' string converts implicitly to Integer.
    ''' </summary>
    Public Shared selectedaccount As Integer
    Public Shared selectaccountname As String
    Public Shared selectedinternal As Decimal
    Public accounttypes As Integer = 0
    '0 = AllAccount
    '1 = Accounts that has transactions
    Public Shared accountscounts As Integer

    ''' <summary>
    ''' Q or minus opens the Accounts form; this form stays open.
    ''' </summary>
    Private Sub Accounts_list_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = "q" Or e.KeyChar = "-" Then
            Accounts.Show()
            Exit Sub
        End If
    End Sub

    Private Sub Accounts_list_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        upmove = False


        ' The rtol flag picks layout, font size and title here, and in fulfill it decides whether
        ' NAME or FaNAME is shown first.
        If Not rtol Then
            Me.RightToLeft = Windows.Forms.RightToLeft.No
            Me.RightToLeft = Windows.Forms.RightToLeft.No
            TreeView_accounts.RightToLeft = Windows.Forms.RightToLeft.No
            TreeView_accounts.RightToLeftLayout = False
            TreeView_accounts.Font = New Font("Arial", 9)
            Me.Text = "Select Account"
        Else
            Me.RightToLeft = Windows.Forms.RightToLeft.Yes
            TreeView_accounts.RightToLeft = Windows.Forms.RightToLeft.Yes
            TreeView_accounts.RightToLeftLayout = rtol
            TreeView_accounts.Font = New Font("Arial", 12)
            Me.Text = "انتخاب حساب"
        End If
        Dim constcon As String = "Data Source=" + Class_center.companydatafile
        ' Removes rows without an internal key or a name before filling, because fulfill uses
        ' INTERNAL as the node key and NAME as its caption.
        Class_center.sql_cmd_datafile("delete from accounts where internal is NULL OR name is null;")
        ' The connection string is changed only while the connection is closed, so the adapter is
        ' closed, repointed at the company file, then reopened.
        AccountsTableAdapter.Connection.Close()
        AccountsTableAdapter.Connection.ConnectionString = constcon
        AccountsTableAdapter.Connection.Open()
        ' Any accounttypes value other than 0 or 1 runs no fill, and the table keeps whatever rows
        ' it already holds.
        Select Case accounttypes
            Case 0
                AccountsTableAdapter.Fill(Data_tablesDataSet_accounts.accounts)
            Case 1
                AccountsTableAdapter.FillByCharges(Data_tablesDataSet_accounts.accounts)
        End Select

        accountscounts = Data_tablesDataSet_accounts.accounts.Count
        ' The tree is built only while extracttree is False; setting it True here makes later
        ' loads keep the nodes already built.
        If Not extracttree Then
            extracttree = True
            fulfill()
        End If

        ' Filter text left from an earlier visit is applied again at once; otherwise the tree just
        ' takes focus.
        If TextBox1.Text.Length > 0 Then
            TextBox1_TextChanged(e, e)
        Else
            TreeView_accounts.Focus()
        End If
    End Sub

    Private Sub Accounts_list_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        AccountsTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Every node is keyed by its account's INTERNAL value as a string, and children are found
    ''' through their parents' keys. The levels are therefore added in the order 0, 1, 2, so each
    ''' parent exists before its children look it up.
    ''' </summary>
    Public Sub fulfill()
        'deleting old nodes ---------------------------------------------------------------------------
        TreeView_accounts.Nodes.Clear()
        'loading top hits -----------------------------------------------------------------------------
        AccountsTableAdapter.FillByHits(Data_tablesDataSet_accounts_hits.accounts)
        ' Top Hits children get the key INTERNAL plus "th", so they never clash with the same
        ' account's key in the main tree; the Enter handler looks for that suffix.
        If Data_tablesDataSet_accounts_hits.accounts.Count > 0 Then
            ' The key is not numeric, so it never matches an account's INTERNAL key.
            TreeView_accounts.Nodes.Add("TopHits", "Top Hits")
            TreeView_accounts.Nodes("TopHits").NodeFont = New Font(TreeView_accounts.Font, FontStyle.Bold)
            TreeView_accounts.Nodes("TopHits").ForeColor = Color.BurlyWood
            TreeView_accounts.Nodes("TopHits").BackColor = Color.Violet
            ' Up to 5 hit rows are all listed; with 6 or more, only the first 5 (i = 0 to 4) are
            ' listed.
            If Data_tablesDataSet_accounts_hits.accounts.Count - 1 < 5 Then
                For i = 0 To Data_tablesDataSet_accounts_hits.accounts.Count - 1
                    TreeView_accounts.Nodes("TopHits").Nodes.Add(Data_tablesDataSet_accounts_hits.accounts(i).INTERNAL.ToString + "th", _
                      Data_tablesDataSet_accounts_hits.accounts(i).NAME.ToString)
                Next
            Else
                For i = 0 To 4
                    TreeView_accounts.Nodes("TopHits").Nodes.Add(Data_tablesDataSet_accounts_hits.accounts(i).INTERNAL.ToString + "th", _
                      Data_tablesDataSet_accounts_hits.accounts(i).NAME.ToString)
                Next
            End If
        End If
        'loading next all nodes -----------------------------------------------------------------------
        For levelz = 0 To 2
            For f = 0 To Data_tablesDataSet_accounts.accounts.Count - 1
                If Data_tablesDataSet_accounts.accounts(f).LEVEL = levelz Then

                    If levelz = 0 Then
                        ' The caption prefers NAME in left-to-right mode and FaNAME in
                        ' right-to-left mode, falling back to the other when the preferred one is
                        ' blank or only spaces.
                        Dim satheval As String = ""
                        If Not rtol Then
                            satheval = Data_tablesDataSet_accounts.accounts(f).NAME
                            If satheval.Trim.Length = 0 Then satheval = Data_tablesDataSet_accounts.accounts(f).FaNAME
                        Else
                            satheval = Data_tablesDataSet_accounts.accounts(f).FaNAME
                            If satheval.Trim.Length = 0 Then satheval = Data_tablesDataSet_accounts.accounts(f).NAME
                        End If
                        TreeView_accounts.Nodes.Add(Data_tablesDataSet_accounts.accounts(f).INTERNAL.ToString, _
                          satheval)
                        TreeView_accounts.Nodes(Data_tablesDataSet_accounts.accounts(f).INTERNAL.ToString).NodeFont = _
                          New Font(TreeView_accounts.Font, FontStyle.Bold)
                    ElseIf levelz = 1 Then
                        ' A level-1 account hangs under the top-level node whose key equals its
                        ' upid.
                        Dim atash As Decimal = Data_tablesDataSet_accounts.accounts(f).upid
                        Dim satheval As String = ""
                        If Not rtol Then
                            satheval = Data_tablesDataSet_accounts.accounts(f).NAME
                            If satheval.Trim.Length = 0 Then satheval = Data_tablesDataSet_accounts.accounts(f).FaNAME

                        Else
                            satheval = Data_tablesDataSet_accounts.accounts(f).FaNAME
                            If satheval.Trim.Length = 0 Then satheval = Data_tablesDataSet_accounts.accounts(f).NAME

                        End If
                        Dim base As String = Data_tablesDataSet_accounts.accounts(f).INTERNAL.ToString
                        TreeView_accounts.Nodes(atash.ToString).Nodes.Add(base, satheval)
                    ElseIf levelz = 2 Then

                        Dim kol As Decimal = Data_tablesDataSet_accounts.accounts(f).INTERNAL
                        ' A level-2 account needs both ancestors. Its top-level key comes from
                        ' Class_levels.upidfinder(kol, 2) and its middle key from upid. For
                        ' example, upid 101 and a finder result of 1 put it under
                        ' Nodes("1").Nodes("101").
                        Dim chap As Decimal = Class_levels.upidfinder(kol, 2)
                        Dim atash As Decimal = Data_tablesDataSet_accounts.accounts(f).upid
                        Dim satheval As String = ""
                        If Not rtol Then
                            satheval = Data_tablesDataSet_accounts.accounts(f).NAME
                            If satheval.Trim.Length = 0 Then satheval = Data_tablesDataSet_accounts.accounts(f).FaNAME

                        Else
                            satheval = Data_tablesDataSet_accounts.accounts(f).FaNAME
                            If satheval.Trim.Length = 0 Then satheval = Data_tablesDataSet_accounts.accounts(f).NAME
                        End If
                        Dim base As String = Data_tablesDataSet_accounts.accounts(f).INTERNAL.ToString
                        TreeView_accounts.Nodes(chap.ToString).Nodes(atash.ToString).Nodes.Add(base, satheval)

                    End If

                End If
            Next
        Next

    End Sub

    Private Sub TreeView_accounts_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TreeView_accounts.DoubleClick
        ' Only level-2 nodes, the accounts under a group, are accepted by double-click. Top Hits
        ' entries sit at level 1, so they are picked with Enter. This path does not add to the
        ' hits count.
        If TreeView_accounts.SelectedNode.Level = 2 Then
            selectedaccount = TreeView_accounts.SelectedNode.Name
            selectaccountname = TreeView_accounts.SelectedNode.Text
            Me.Close()
        End If
    End Sub

    Public Function find_expand_type(ByVal typename As String) As Boolean
        For i = 0 To TreeView_accounts.Nodes.Count - 1
            ' The match is a case-insensitive, trimmed substring test. An empty filter gives
            ' IndexOf 0, so the first top-level node always matches. Only that first match is
            ' highlighted and expanded.
            If TreeView_accounts.Nodes(i).Text.Trim.ToLower.IndexOf(TextBox1.Text.Trim.ToLower) > -1 Then
                TreeView_accounts.SelectedNode = TreeView_accounts.Nodes(i)
                TreeView_accounts.SelectedNode.BackColor = Color.Yellow
                TreeView_accounts.SelectedNode.Expand()
                Exit For
            End If
        Next
        Return True
    End Function

    Public Function find_expand_group(ByVal typename As String) As Boolean
        ' Unlike the top-level search, this one does not stop at the first hit. Every matching
        ' second-level node turns yellow, and the selection ends on the last match found.
        For levell = 0 To TreeView_accounts.Nodes.Count - 1
            For i = 0 To TreeView_accounts.Nodes(levell).Nodes.Count - 1
                If TreeView_accounts.Nodes(levell).Nodes(i).Text.Trim.ToLower.IndexOf(TextBox1.Text.Trim.ToLower) > -1 Then
                    TreeView_accounts.SelectedNode = TreeView_accounts.Nodes(levell).Nodes(i)
                    TreeView_accounts.SelectedNode.BackColor = Color.Yellow
                    TreeView_accounts.SelectedNode.Expand()
                End If
            Next
        Next
        Return True
    End Function

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Ampersand or Enter hands focus back to the tree without changing the filter.
        If e.KeyChar = "&" Or e.KeyChar = vbCr Then
            TreeView_accounts.Focus()
        End If
        If e.KeyChar = vbBack Then
            ' A backspace on empty text changes nothing, so TextChanged does not fire; the
            ' highlights are cleared here instead.
            If TextBox1.Text.Trim.Length = 0 Then
                TreeView_accounts.Visible = False
                collapser()
                TreeView_accounts.Visible = True
            End If
        End If

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Hiding the tree while it is collapsed and searched avoids repainting after every node
        ' change. collapser must run first so earlier yellow marks and expansions are removed
        ' before the new matches are marked.
        TreeView_accounts.Visible = False
        collapser()
        find_expand_type(TextBox1.Text)
        find_expand_group(TextBox1.Text)
        ' The account-level search runs last, so its selection, the first matching account in tree
        ' order, is the one left selected.
        find_expand_account(TextBox1.Text)
        TreeView_accounts.Visible = True
        TreeView_accounts.Refresh()
        TreeView_accounts.Focus()
    End Sub

    ''' <summary>
    ''' Resets the back colour of every node on all three levels, then collapses the tree. Each node
    ''' is reached by assigning SelectedNode, so the selection ends on the last node visited.
    ''' </summary>
    Public Sub collapser()
        For i = 0 To TreeView_accounts.Nodes.Count - 1
            TreeView_accounts.SelectedNode = TreeView_accounts.Nodes(i)
            TreeView_accounts.SelectedNode.BackColor = Color.White
        Next
        For levell = 0 To TreeView_accounts.Nodes.Count - 1
            For i = 0 To TreeView_accounts.Nodes(levell).Nodes.Count - 1
                TreeView_accounts.SelectedNode = TreeView_accounts.Nodes(levell).Nodes(i)
                TreeView_accounts.SelectedNode.BackColor = Color.White
            Next
        Next
        For levell = 0 To TreeView_accounts.Nodes.Count - 1
            For level2 = 0 To TreeView_accounts.Nodes(levell).Nodes.Count - 1
                For level3 = 0 To TreeView_accounts.Nodes(levell).Nodes(level2).Nodes.Count - 1
                    TreeView_accounts.SelectedNode = TreeView_accounts.Nodes(levell).Nodes(level2).Nodes(level3)
                    TreeView_accounts.SelectedNode.BackColor = Color.White
                Next
            Next
        Next
        TreeView_accounts.CollapseAll()
    End Sub

    Private Sub TreeView_accounts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TreeView_accounts.KeyPress
        ' Codes 46 and 8 remove the last character of the filter. The cut length comes from the
        ' trimmed text, so "ab" becomes "a". Changing the text fires TextChanged, which runs the
        ' search again.
        If Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then

            If TextBox1.Text.Trim.Length > 0 Then
                TextBox1.Text = TextBox1.Text.Substring(0, TextBox1.Text.Trim.Length - 1)
            Else
                TreeView_accounts.Visible = False
                collapser()
                TreeView_accounts.Visible = True
            End If
        End If
        ' Codes 65 to 254, which cover the letters, are added to the filter; digits and space fall
        ' below that range and are not added.
        If Asc(e.KeyChar) > 64 And Asc(e.KeyChar) < 255 Then
            TextBox1.Text = TextBox1.Text + e.KeyChar
        End If
        If e.KeyChar = vbCr Then
            ' A key containing "th" marks a Top Hits entry, so the suffix is stripped to recover
            ' the internal number. For example, "1204th" gives 1204.
            If TreeView_accounts.SelectedNode.Name.Contains("th") Then
                Dim internal As Integer = Int(TreeView_accounts.SelectedNode.Name.Replace("th", "").Trim)
                selectedaccount = internal
                selectaccountname = TreeView_accounts.SelectedNode.Text
                ' The stored hits count is read, one is added, and it is written back before the
                ' form closes.
                Dim countsel As Integer = Class_center.sql_internal2hits(selectedaccount)
                countsel = countsel + 1
                Class_center.sql_cmd_datafile("update accounts set hits=" + countsel.ToString + " where internal=" + selectedaccount.ToString)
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
                TreeView_accounts.SelectedNode.Expand()


            ElseIf TreeView_accounts.SelectedNode.Level = 0 And TreeView_accounts.SelectedNode.IsExpanded() Then
                TreeView_accounts.SelectedNode.FirstNode.Expand()
            Else
                ' Reached for a level-2 account; as with Top Hits, its hits count goes up by one
                ' before the form closes.
                selectedaccount = TreeView_accounts.SelectedNode.Name
                selectaccountname = TreeView_accounts.SelectedNode.Text
                Dim countsel As Integer = Class_center.sql_internal2hits(selectedaccount)
                countsel = countsel + 1
                Class_center.sql_cmd_datafile("update accounts set hits=" + countsel.ToString + " where internal=" + selectedaccount.ToString)
                Me.Close()
            End If
        End If
        If e.KeyChar = "q" Or e.KeyChar = "-" Then
            Accounts.Show()
            Exit Sub
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Accounts.Show()
    End Sub

    ''' <summary>
    ''' Walks all three levels backwards. Every matching account is highlighted, and since each
    ''' match reassigns SelectedNode, the one selected at the end is the first match in forward
    ''' order.
    ''' </summary>
    Public Function find_expand_account(ByVal typename As String) As Boolean
        Dim found As Boolean = False
        For levell = TreeView_accounts.Nodes.Count - 1 To 0 Step -1
            For level2 = TreeView_accounts.Nodes(levell).Nodes.Count - 1 To 0 Step -1
                For level3 = TreeView_accounts.Nodes(levell).Nodes(level2).Nodes.Count - 1 To 0 Step -1

                    If TreeView_accounts.Nodes(levell).Nodes(level2).Nodes(level3).Text.Trim.ToLower.IndexOf(TextBox1.Text.Trim.ToLower) > -1 Then
                        TreeView_accounts.SelectedNode = TreeView_accounts.Nodes(levell).Nodes(level2).Nodes(level3)
                        TreeView_accounts.SelectedNode.BackColor = Color.Yellow
                        TreeView_accounts.SelectedNode.Expand()
                    End If
                Next
            Next
        Next
        Return True
    End Function

    Private Sub TreeView_accounts_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView_accounts.AfterSelect

    End Sub

End Class
End Namespace
