Namespace talvovio
Public Class Form_attach

    Private Sub Form_attach_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Swaps Persian yeh for Arabic yeh in the title each time the form loads.
        Label2.Text = "بازیابی فایل اطلاعات حسابداری آسمان".Replace("ی", "ي")
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        TextBox1.Text = OpenFileDialog1.FileName
        ' The log file sits beside the data file with the extension swapped, so "C:\d\acc.mdf" gives
        ' "C:\d\acc_log.ldf".
        Dim log As String = IO.Path.Combine(IO.Path.GetDirectoryName(TextBox1.Text), IO.Path.GetFileNameWithoutExtension(TextBox1.Text) & "_log.ldf")
        Dim dbname As String = IO.Path.GetFileNameWithoutExtension(OpenFileDialog1.FileName)

        If Class_center.attachDB("دفتر بازیابی", dbname, TextBox1.Text, log) = True Then
            ' AddBooktoBase made the recovered book the active one: an open main window switches to it.
            If Application.OpenForms.Item("MDIParent1") IsNot Nothing Then
                MDIParent1.reCheckSelectedBook()
            End If
            MsgBox("بازیابی انجام شد")
        End If
    End Sub

    Private Sub Form_attach_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If Class_center.CheckDBBooksExists() = False Then
            Try
                Class_center.showpayam(2, "ایجاد لیست دفاتر... لطفا صبر کنید", 1)
                If Class_center.createBaseDB() = True Then
                    If Class_center.AddTablesToBase() = True Then
                        ' The progress message closes here when both setup steps return True; otherwise in Finally.
                        Application.OpenForms.Item("form_Payam").Close()
                    End If

                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                Dim payamForm As Form = Application.OpenForms.Item("form_Payam")
                If payamForm IsNot Nothing Then
                    payamForm.Close()
                End If
            End Try

        End If
    End Sub
End Class
End Namespace
