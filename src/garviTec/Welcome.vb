Imports System.Data.SqlServerCe
Namespace garviTec
''' <summary>
''' Company picker. startup shows it (no active company, or the active data file is missing) and
''' MDIParent1 opens it modally to switch company, then reloads itself. The chosen company becomes
''' the one ACTIVE row of base.iti and companydatafile; shown from startup, it then opens MDIParent1.
''' </summary>
Public Class Welcome

    Private Sub Welcome_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        listcompanies()
    End Sub

    ''' <summary>
    ''' Fills the grid from base.iti beside the program, as MDIParent1_Load does.
    ''' </summary>
    Friend Sub listcompanies()
        Me.CompaniesTableAdapter.Connection.Close()
        Me.CompaniesTableAdapter.Connection.ConnectionString = "Data Source=" + System.Windows.Forms.Application.StartupPath + "\base.iti"
        Me.CompaniesTableAdapter.Fill(Me.BaseDataSet1.companies)
    End Sub

    ''' <summary>
    ''' Makes datafile the active company: a file not yet listed is added under the next code with
    ''' the title from its company row, every other row is cleared, and companydatafile follows.
    ''' </summary>
    Friend Sub opencompany(ByVal datafile As String)
        ' company_title reads companydatafile whatever file it is given.
        Class_center.companydatafile = datafile
        Dim listed As Boolean = False
        For Each row As DataRow In Me.BaseDataSet1.companies.Rows
            If row("datafile").ToString = datafile Then listed = True
        Next
        If Not listed Then
            Me.CompaniesTableAdapter.Insert(Class_center.sql_base_lastcode() + 1, company_title(datafile), "", False, datafile)
        End If
        Class_center.sql_base_cmd("UPDATE companies SET active = 0 WHERE active=1;")
        Dim cmd As New SqlCeCommand("UPDATE companies SET active = 1 WHERE datafile = @datafile", Me.CompaniesTableAdapter.Connection)
        cmd.Parameters.AddWithValue("@datafile", datafile)
        Me.CompaniesTableAdapter.Connection.Open()
        cmd.ExecuteNonQuery()
        Me.CompaniesTableAdapter.Connection.Close()
        cmd.Dispose()
        myvars.existdatafile = True
    End Sub

    Private Sub Button_open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_open.Click, DataGridView1.CellDoubleClick
        If Me.CompaniesBindingSource.Current Is Nothing Then Exit Sub
        Dim datafile As String = CType(Me.CompaniesBindingSource.Current, DataRowView)("datafile").ToString
        If Not System.IO.File.Exists(datafile) Then
            MsgBox("Data file:" + datafile + " does'nt exist,..." + Chr(13) + "Please select data file again")
            Exit Sub
        End If
        opencompany(datafile)
        opened()
    End Sub

    Private Sub Button_browse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_browse.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            opencompany(OpenFileDialog1.FileName)
            opened()
        End If
    End Sub

    Private Sub Button_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_new.Click
        ' Create_company registers and activates the new file itself, then shows MDIParent1.
        If Me.Modal Then
            Create_company.ShowDialog()
        Else
            Create_company.Show()
        End If
        Me.Close()
    End Sub

    Private Sub Button_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_close.Click
        Me.Close()
    End Sub

    Private Sub opened()
        ' Shown from startup (not modal): the main window opens here. From MDIParent1 (modal), it
        ' reloads itself after this closes.
        If Not Me.Modal Then MDIParent1.Show()
        Me.Close()
    End Sub

End Class
End Namespace
