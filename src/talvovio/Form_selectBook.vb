Imports System.Data.SqlClient

Namespace talvovio
''' <summary>
''' Lists the books of the base catalog in a grid, lets the current row's title and description be
''' rewritten, and makes a row the active book; an open MDIParent1 is told to recheck after either.
''' </summary>
Public Class Form_selectBook

    Private Sub Form_selectBook_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.DataSource = ListBooks()
    End Sub

    ''' <summary>
    ''' All rows of books in the base catalog, by id.
    ''' </summary>
    Public Function ListBooks() As DataTable
        Dim books As New DataTable
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = Class_center.baseDBCoonection()
        Dim adapter As New SqlClient.SqlDataAdapter("select id, title, description, active, dbname from books order by id;", conn)
        ' Fill opens the closed connection itself and closes it again afterwards, so the list is
        ' read without an explicit Open.
        adapter.Fill(books)
        conn.Close()
        Return books
    End Function

    ''' <summary>
    ''' Writes a new title and description for one book.
    ''' </summary>
    Public Function SaveBook(ByVal id As Integer, ByVal title As String, ByVal description As String) As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = Class_center.baseDBCoonection()
        conn.Open()
        cmd.Connection = conn
        cmd.CommandText = "update [books] set [title] = @title, [description] = @description where [id] = @id;"
        ' If(…, "") stores Nothing as an empty string; SqlClient treats a parameter whose value is
        ' Nothing as not supplied and fails the command.
        cmd.Parameters.AddWithValue("@title", If(title, ""))
        cmd.Parameters.AddWithValue("@description", If(description, ""))
        cmd.Parameters.AddWithValue("@id", id)
        ' The count of rows changed becomes the Boolean result: 1 gives True, and 0 (no book with
        ' that id) gives False.
        SaveBook = cmd.ExecuteNonQuery
        conn.Close()
    End Function

    ''' <summary>
    ''' Makes the book active and lets an open main window reload what belongs to the book.
    ''' </summary>
    Public Sub SelectBook(ByVal id As Integer)
        Class_center.ActiveBook(id)
        RefreshMain()
    End Sub

    Private Sub RefreshMain()
        ' Looking the form up by name first keeps the default instance MDIParent1 from being
        ' created just to be refreshed when the main window is not open.
        If Application.OpenForms.Item("MDIParent1") IsNot Nothing Then
            MDIParent1.reCheckSelectedBook()
        End If
    End Sub

    ''' <summary>
    ''' Gives 0 when no row is current; both buttons check CurrentRow before calling, so that case
    ''' does not reach SaveBook or SelectBook.
    ''' </summary>
    Private Function SelectedID() As Integer
        If DataGridView1.CurrentRow Is Nothing Then
            Return 0
        End If
        Return DataGridView1.CurrentRow.Cells("id").Value
    End Function

    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        If DataGridView1.CurrentRow Is Nothing Then
            Exit Sub
        End If
        ' A NULL title or description shows as an empty box.
        Tx_title.Text = IIf(IsDBNull(DataGridView1.CurrentRow.Cells("title").Value), "", DataGridView1.CurrentRow.Cells("title").Value)
        Tx_description.Text = IIf(IsDBNull(DataGridView1.CurrentRow.Cells("description").Value), "", DataGridView1.CurrentRow.Cells("description").Value)
    End Sub

    Private Sub Bt_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_save.Click
        If DataGridView1.CurrentRow Is Nothing Then
            Exit Sub
        End If
        If Tx_title.Text.Trim.Length = 0 Then
            MsgBox("Please enter a title for the company")
            Tx_title.Focus()
            Exit Sub
        End If
        ' The grid is refilled from the catalog so it shows what is stored now, and MDIParent1
        ' rechecks even when this book is not the active one.
        SaveBook(SelectedID(), Tx_title.Text, Tx_description.Text)
        DataGridView1.DataSource = ListBooks()
        RefreshMain()
    End Sub

    Private Sub Bt_select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_select.Click
        If DataGridView1.CurrentRow Is Nothing Then
            Exit Sub
        End If
        SelectBook(SelectedID())
        Me.Close()
    End Sub

    Private Sub Bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_close.Click
        Me.Close()
    End Sub
End Class
End Namespace
