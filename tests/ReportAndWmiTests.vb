Imports Xunit

Namespace Tests

    ' The registration check (through the WMI stand-in) and a report screen filling its report.
    Public Class ReportAndWmiTests

        <Fact>
        Public Sub Check_register_on_this_machine_shows_the_trial_label()
            Dim main As New talvovio.MDIParent1()
            main.check_register()
            Assert.False(talvovio.MDIParent1.ispad)
            Assert.Equal("You are using a trial version of garviTec !!, Please register it", main.Label_registered_Version.Text)
        End Sub

        <Fact>
        Public Sub Account_statement_report_fills_the_accounts_rows_with_running_balances()
            Dim f As String = IO.Path.Combine(IO.Path.GetTempPath(), "report-" & Guid.NewGuid().ToString("N") & ".iti_data")
            IO.File.WriteAllBytes(f, New Byte() {})
            Try
                For i = 1 To 100
                    garviTec.Class_center.Create_tables(f, i)
                Next
                garviTec.Class_center.companydatafile = f
                garviTec.initialrecords.addrecords()
                garviTec.Class_center.sql_cmd_datafile("INSERT INTO company (name1) VALUES ('Report Co')")
                garviTec.Class_center.AddRecordAcctrans(1, "R1", "GJ", 0, "", #1/15/2024#, 1, 60, "cash", "", 100D, 0D, "rent", "", "", False, "c", "", True)
                garviTec.Class_center.AddRecordAcctrans(2, "R2", "CO", 0, "", #1/20/2024#, 1, 60, "cash", "", 0D, 30D, "fuel", "", "", False, "c", "", True)

                Dim report As New garviTec.acc_statement_report()
                report.Text_N_accountcode.Text = "60"
                report.openaccount()

                Dim rows = report.DataSet_acctrans_report_001.acctrans
                Assert.Same(rows, CType(report.ReportViewer1.LocalReport.DataSources(1).Value, BindingSource).List.Cast(Of DataRowView)().First().Row.Table)
                Assert.Equal(New Decimal() {100D, 70D}, rows.Select(Function(r) r.balance).ToArray())
                Assert.Equal("Cash payment:2 fuel", rows(1).RPDETAILS)
                Assert.Contains(report.ReportViewer1.LocalReport.Parameters, Function(p) p.Name = "Balance" AndAlso CDec(p.Value) = 70D)
            Finally
                For Each suffix As String In {"", "-wal", "-shm"}
                    IO.File.Delete(f & suffix)
                Next
            End Try
        End Sub

    End Class

End Namespace
