Namespace garviTec
Public Class Balamce_sheet

    Private Sub Balamce_sheet_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' When this loads, the table adapter fills the dataset's acctrans table with rows.
        Me.AcctransTableAdapter.Fill(Me.DataSet_acctrans.acctrans)

    End Sub
End Class
End Namespace
