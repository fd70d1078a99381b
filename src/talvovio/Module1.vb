' Startup: runs createBaseDB first, shows Form_CreateBook modally only when AnyBooksExist is not
' True, then opens MDIParent1 modally.
Namespace talvovio
Module Module1

    Public Sub main()


        ' Please Add Reference to Prog >> Microsoft.ReportViewer.WinForms

        Class_center.createBaseDB()


        If Class_center.AnyBooksExist() = True Then


        Else

            Form_CreateBook.ShowDialog()

        End If


        MDIParent1.ShowDialog()

    End Sub
End Module
End Namespace
