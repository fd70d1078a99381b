Imports System.Reflection
Imports Xunit

Namespace Tests

    Public Class ResourcesTests

        ' The forms' designer code reads "$this.Icon" and its images from talvovio.<Form>.resources / garviTec.<Form>.resources
        ' and My.Resources (talvovio.Resources); every My.Resources property of both programs gives back a Bitmap.
        <Fact>
        Public Sub Main_forms_and_My_Resources_load_their_images()
            ' Building a main form runs its designer code, which loads the form's images from
            ' resources, so an unreadable resource fails right here.
            Dim main As New talvovio.MDIParent1()
            Assert.IsType(Of Bitmap)(main.Button6.Image)
            Dim garviMain As New garviTec.MDIParent1()
            Assert.IsType(Of Bitmap)(garviMain.Button1.Image)
            ' The two startup forms are built only so that their construction loads their
            ' resources; all four forms are then disposed.
            Dim forms As Form() = {New talvovio.Form_Start(), main, New garviTec.startup(), garviMain}
            For Each f As Form In forms
                f.Dispose()
            Next
            For Each program As Assembly In {GetType(talvovio.Form_Start).Assembly, GetType(garviTec.startup).Assembly}
                ' My.Resources exposes its images as non-public static properties; only the
                ' Bitmap-typed ones are kept, and each assembly must have exactly 43.
                Dim props = program.GetType("My.Resources.Resources").GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).
                    Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
                Assert.Equal(43, props.Count)
                For Each p In props
                    ' The target is Nothing because each property is static.
                    Assert.IsType(Of Bitmap)(p.GetValue(Nothing))
                Next
            Next
        End Sub

    End Class

End Namespace
