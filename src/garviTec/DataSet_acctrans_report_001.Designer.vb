Option Strict Off
Option Explicit On

Namespace garviTec
'''<summary>
'''The DataSet of the acc_statement_report screen: the same acctrans table as Report_DataSet_oneGJ.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class DataSet_acctrans_report_001
    Inherits Report_DataSet_oneGJ

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DataSet_acctrans_report_001"
    End Sub

    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
End Class
End Namespace
