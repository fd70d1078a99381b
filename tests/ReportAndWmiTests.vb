Imports Xunit

Namespace Tests

    ' The registration check (through the WMI stand-in).
    Public Class ReportAndWmiTests

        <Fact>
        Public Sub Check_register_on_this_machine_shows_the_trial_label()
            Dim main As New talvovio.MDIParent1()
            ' On this machine check_register is expected to leave the shared ispad flag False and
            ' put the trial text into the main window's registration label.
            main.check_register()
            Assert.False(talvovio.MDIParent1.ispad)
            Assert.Equal("You are using a trial version of garviTec !!, Please register it", main.Label_registered_Version.Text)
        End Sub

    End Class

End Namespace
