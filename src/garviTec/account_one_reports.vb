' Shows one journal's report in a ReportViewer. The form's labels and TextBox1 supply the report
' parameters. The acctrans table adapter, pointed at Class_center.companydatafile, fills the
' dataset the report reads. On load, a TextBox1 value above zero goes through onegrefresh, which
' loads only that journal's rows; otherwise every acctrans row is loaded. Button1 reruns
' onegrefresh with the current control values.
Imports Microsoft.Reporting.WinForms
Namespace garviTec
Public Class account_one_reports

    Private Sub GJ_one_reports_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' TextBox1.Text is converted to a number for this test, so "7" takes the filtered path
        ' while "0" loads all rows.
        If TextBox1.Text > 0 Then
            onegrefresh()

        Else
            Dim connectionstring As String
            connectionstring = "Data Source=" & Class_center.companydatafile
            ' The connection is closed first because its ConnectionString cannot be changed while
            ' it is open.
            Me.acctransTableAdapter.Connection.Close()
            Me.acctransTableAdapter.Connection.ConnectionString = connectionstring
            Me.acctransTableAdapter.Connection.Open()


            Dim Comments As New ReportParameter("Comments", Label_comments.Text, True)

            Dim jnumber As New ReportParameter("JNumber", TextBox1.Text, True)
            Dim refno As New ReportParameter("refno", Label_refno.Text, True)
            Dim jdate As New ReportParameter("JDate", Label_date.Text, True)


            ReportViewer1.LocalReport.SetParameters(Comments)
            ReportViewer1.LocalReport.SetParameters(jnumber)
            ReportViewer1.LocalReport.SetParameters(refno)

            ReportViewer1.LocalReport.SetParameters(jdate)

            ' Fill loads every acctrans row, not just the journal named in TextBox1.
            Me.acctransTableAdapter.Fill(Me.Report_DataSet_oneGJ.acctrans)
            Me.acctransTableAdapter.Connection.Close()
            Me.ReportViewer1.RefreshReport()

        End If


        ReportViewer1.RefreshReport()
    End Sub
    Public Sub onegrefresh()

        Dim connectionstring As String
        connectionstring = "Data Source=" & Class_center.companydatafile
        Me.acctransTableAdapter.Connection.Close()
        Me.acctransTableAdapter.Connection.ConnectionString = connectionstring
        Me.acctransTableAdapter.Connection.Open()


        Dim Comments As New ReportParameter("Comments", Label_comments.Text, True)

        Dim refno As New ReportParameter("refno", Label_refno.Text, True)
        Dim jnumber As New ReportParameter("JNumber", TextBox1.Text, True)
        Dim jdateconv As Date
        ' Label_date.Text is converted to a Date here, so it must hold a date the current culture
        ' can parse. ToShortDateString below then drops any time part.
        jdateconv = Label_date.Text


        Dim jdate As New ReportParameter("JDate", jdateconv.ToShortDateString.ToString, True)


        ReportViewer1.LocalReport.SetParameters(Comments)
        ReportViewer1.LocalReport.SetParameters(jnumber)
        ReportViewer1.LocalReport.SetParameters(refno)
        ReportViewer1.LocalReport.SetParameters(jdate)

        ' FillBy filters acctrans by TextBox1.Text, the same value passed as the JNumber
        ' parameter.
        Me.acctransTableAdapter.FillBy(Me.Report_DataSet_oneGJ.acctrans, TextBox1.Text)
        Me.acctransTableAdapter.Connection.Close()
        Me.ReportViewer1.RefreshReport()


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The labels and TextBox1 are reread on each click, so edits show up in the refreshed
        ' report.
        onegrefresh()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
End Namespace
