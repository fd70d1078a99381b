Namespace garviTec.DataSet_account_statementTableAdapters

    '''<summary>
    '''The acctrans adapter of DataSet_account_statement: Report_DataSet_oneGJ's.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class acctransTableAdapter
        Inherits Global.garviTec.Report_DataSet_oneGJTableAdapters.acctransTableAdapter
    End Class

End Namespace
