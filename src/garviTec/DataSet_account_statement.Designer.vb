Option Strict Off
Option Explicit On

Namespace garviTec
'''<summary>
'''The DataSet of the account_statement screen: the same acctrans table as Report_DataSet_oneGJ.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class DataSet_account_statement
    Inherits Report_DataSet_oneGJ

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DataSet_account_statement"
    End Sub

    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
End Class
End Namespace
