Imports Xunit

Namespace Tests

    Public Class SettingsTests

        <Fact>
        Public Sub Class_xml_writes_settings_and_reads_the_server_back()
            ' Only the first argument, the server, is read back, and it must match exactly.
            talvovio.Class_xml.Write_xml("srv-under-test", "p", "u", "base_db")
            Assert.Equal("srv-under-test", talvovio.Class_xml.read_server())
        End Sub

    End Class

End Namespace
