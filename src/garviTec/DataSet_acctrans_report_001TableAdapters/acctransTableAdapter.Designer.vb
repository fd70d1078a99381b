Namespace garviTec.DataSet_acctrans_report_001TableAdapters

    '''<summary>
    '''The acctrans adapter of DataSet_acctrans_report_001: Report_DataSet_oneGJ's.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class acctransTableAdapter
        Inherits Global.garviTec.Report_DataSet_oneGJTableAdapters.acctransTableAdapter
    End Class

End Namespace
