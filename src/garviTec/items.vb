Namespace garviTec
''' <summary>
''' Inventory items of the active company (MDIParent1 Button10), listed in a grid.
''' </summary>
Public Class items

    Private Sub items_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' As in the other forms, the adapter is pointed at the active company's data file first.
        Me.ItemsTableAdapter.Connection.Close()
        Me.ItemsTableAdapter.Connection.ConnectionString = "Data Source=" & companydatafile
        Me.ItemsTableAdapter.Fill(Me.DataSet_items.items)
    End Sub

End Class
End Namespace
