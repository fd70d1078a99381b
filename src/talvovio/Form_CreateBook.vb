Imports System.Management
Imports System.Data.SqlClient

Namespace talvovio
Public Class Form_CreateBook

    Private Sub Form_CreateBook_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckBox_created.Checked = False
        ' The form shown at the first start is shown again for New Company: its Create button starts
        ' enabled again, as the check box starts cleared.
        Bt_Create.Enabled = True

        ' The designer's 1380–1386 entries are cleared here, so the load-time range of 1950 to
        ' 2030 is the only list the user sees.
        ' Mono keeps the old selection through Items.Clear when the form loads again, and the next
        ' SelectedItem then fails, so the selection is dropped first.
        DomainUpDown1.SelectedIndex = -1
        DomainUpDown1.Items.Clear()
        For i As Integer = 1950 To 2030
            DomainUpDown1.Items.Add(i.ToString)
        Next
        DomainUpDown1.SelectedItem = Now.Year.ToString()
        Tx_DbCode.Text = 0
        Tx_DbCode.Text = Class_center.LastIDforBooks()
        Tx_dbname.Text = Class_center.LastNameforBooks()
    End Sub

    Private Sub Bt_Create_Click(sender As System.Object, e As System.EventArgs) Handles Bt_Create.Click

        If Tx_business.Text.Trim.Length = 0 Then
            MessageBox.Show("Please enter name of Business", "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly, False)
            Tx_business.Focus()
            Exit Sub
        End If
        ' The button is re-enabled nowhere in this form, so if either step below returns False it
        ' stays disabled and the form stays open.
        Bt_Create.Enabled = False
        ProgressBar1.Value = 1
        ProgressBar1.Visible = True
        Label_percent.Visible = True
        ProgressBar1_CursorChanged(ProgressBar1, EventArgs.Empty)
        ' The database must exist before addTables runs, so the two calls stay in this order.
        If Class_center.createBook(Tx_DbCode.Text, Tx_dbname.Text.ToString, Tx_business.Text.ToString, Tx_phone.Text.ToString, Tx_fax.Text.ToString, Tx_EcoCode.Text.ToString,
                                   Tx_TaxCode.Text.ToString, Tx_Address.Text.ToString, Tx_City.Text.ToString) Then
            ProgressBar1.Value = 10
            ' This runs on the UI thread, which is busy until both calls return, so the bar is
            ' repainted by hand.
            ProgressBar1.Refresh()
            ProgressBar1_CursorChanged(ProgressBar1, EventArgs.Empty)
            If Class_center.addTables Then
                MessageBox.Show("New company has been created", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly, False)
                ProgressBar1.Value = 0
                ProgressBar1.Visible = False
                Label_percent.Visible = False
                ' Checked is set before Close, so it reads True once the form has closed only
                ' after both steps succeeded.
                CheckBox_created.Checked = True
                ' createBook made the new book the active one: an open main window switches to it.
                If Application.OpenForms.Item("MDIParent1") IsNot Nothing Then
                    MDIParent1.reCheckSelectedBook()
                End If
                Me.Close()

            End If
        End If
    End Sub

    Public Sub createbook()

        Dim _command As SqlClient.SqlCommand
        Dim _connection As SqlClient.SqlConnection
        Dim _reader As SqlClient.SqlDataReader
        Dim AppPath As String

        _command = New SqlClient.SqlCommand
        _connection = New SqlClient.SqlConnection
        _connection.ConnectionString = Class_center.baseServerDBConnection()
        _connection.Open()
        Try
            _command.Connection = _connection
            _command.CommandType = CommandType.Text
            AppPath = Application.StartupPath
            _command.CommandText = "select id from books order by id desc;"

            _reader = _command.ExecuteReader
            If _reader.Read() Then
                Tx_DbCode.Text = _reader(0)

            Else
                Tx_DbCode.Text = 1
                Tx_dbname.Text = "Iti_bk_" + Tx_DbCode.Text.ToString
            End If

            Tx_dbname.Text = "Iti_bk_" + Tx_DbCode.Text.ToString
        Finally
            _connection.Close()
        End Try
    End Sub


    Private Sub ProgressBar1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProgressBar1.Click

    End Sub

    Private Sub ProgressBar1_CursorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProgressBar1.CursorChanged

        ' Maximum keeps its default of 100, so Value is already a percentage, e.g. 10 shows "10%".
        Label_percent.Text = ProgressBar1.Value.ToString() + "%"
        Label_percent.Refresh()
    End Sub

    Private Sub CheckBox_created_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_created.CheckedChanged

    End Sub
End Class
End Namespace
