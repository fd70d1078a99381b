Namespace garviTec.Report_DataSet_oneGJTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class acctransTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter
        
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        
        Private _transaction As Global.System.Data.SqlServerCe.SqlCeTransaction
        
        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlServerCe.SqlCeTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Overloads Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "acctrans"
            tableMapping.ColumnMappings.Add("NUMBER", "NUMBER")
            tableMapping.ColumnMappings.Add("voucherno", "voucherno")
            tableMapping.ColumnMappings.Add("TYPE", "TYPE")
            tableMapping.ColumnMappings.Add("SHOP", "SHOP")
            tableMapping.ColumnMappings.Add("INVSHOP", "INVSHOP")
            tableMapping.ColumnMappings.Add("STATION", "STATION")
            tableMapping.ColumnMappings.Add("INVOICE", "INVOICE")
            tableMapping.ColumnMappings.Add("INVTYPE", "INVTYPE")
            tableMapping.ColumnMappings.Add("DATE", "DATE")
            tableMapping.ColumnMappings.Add("fDATE", "fDATE")
            tableMapping.ColumnMappings.Add("arDATE", "arDATE")
            tableMapping.ColumnMappings.Add("sortno", "sortno")
            tableMapping.ColumnMappings.Add("INTERNAL", "INTERNAL")
            tableMapping.ColumnMappings.Add("accname", "accname")
            tableMapping.ColumnMappings.Add("FaAccname", "FaAccname")
            tableMapping.ColumnMappings.Add("ArAccname", "ArAccname")
            tableMapping.ColumnMappings.Add("OtAccname", "OtAccname")
            tableMapping.ColumnMappings.Add("accCode", "accCode")
            tableMapping.ColumnMappings.Add("AMOUNT", "AMOUNT")
            tableMapping.ColumnMappings.Add("debit", "debit")
            tableMapping.ColumnMappings.Add("credita", "credita")
            tableMapping.ColumnMappings.Add("balance", "balance")
            tableMapping.ColumnMappings.Add("jobs", "jobs")
            tableMapping.ColumnMappings.Add("prjctcod", "prjctcod")
            tableMapping.ColumnMappings.Add("CREDIT", "CREDIT")
            tableMapping.ColumnMappings.Add("flag1", "flag1")
            tableMapping.ColumnMappings.Add("flag2", "flag2")
            tableMapping.ColumnMappings.Add("flag3", "flag3")
            tableMapping.ColumnMappings.Add("flag4", "flag4")
            tableMapping.ColumnMappings.Add("flag5", "flag5")
            tableMapping.ColumnMappings.Add("flag6", "flag6")
            tableMapping.ColumnMappings.Add("flag7", "flag7")
            tableMapping.ColumnMappings.Add("PAID_BY", "PAID_BY")
            tableMapping.ColumnMappings.Add("INTERNAL1", "INTERNAL1")
            tableMapping.ColumnMappings.Add("DETAILS", "DETAILS")
            tableMapping.ColumnMappings.Add("RPDETAILS", "RPDETAILS")
            tableMapping.ColumnMappings.Add("FaDETAILS", "FaDETAILS")
            tableMapping.ColumnMappings.Add("ArDETAILS", "ArDETAILS")
            tableMapping.ColumnMappings.Add("OtDETAILS", "OtDETAILS")
            tableMapping.ColumnMappings.Add("PERS", "PERS")
            tableMapping.ColumnMappings.Add("MARKED", "MARKED")
            tableMapping.ColumnMappings.Add("RECONCILED", "RECONCILED")
            tableMapping.ColumnMappings.Add("DEL_TIME", "DEL_TIME")
            tableMapping.ColumnMappings.Add("USER_", "USER_")
            tableMapping.ColumnMappings.Add("comments", "comments")
            tableMapping.ColumnMappings.Add("Facomments", "Facomments")
            tableMapping.ColumnMappings.Add("Arcomments", "Arcomments")
            tableMapping.ColumnMappings.Add("Otcomments", "Otcomments")
            tableMapping.ColumnMappings.Add("posted", "posted")
            tableMapping.ColumnMappings.Add("ADD_TIME", "ADD_TIME")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.My.MySettings.Default.Data_tablesConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [NUMBER], [voucherno], [TYPE], [SHOP], [INVSHOP], [STATION], [INVOICE], ["& _ 
                "INVTYPE], [DATE], [fDATE], [arDATE], [sortno], [INTERNAL], [accname], [FaAccname"& _ 
                "], [ArAccname], [OtAccname], [accCode], [AMOUNT], [debit], [credita], [balance],"& _ 
                " [jobs], [prjctcod], [CREDIT], [flag1], [flag2], [flag3], [flag4], [flag5], [fla"& _ 
                "g6], [flag7], [PAID_BY], [INTERNAL1], [DETAILS], [RPDETAILS], [FaDETAILS], [ArDE"& _ 
                "TAILS], [OtDETAILS], [PERS], [MARKED], [RECONCILED], [DEL_TIME], [USER_], [comme"& _ 
                "nts], [Facomments], [Arcomments], [Otcomments], [posted], [ADD_TIME] FROM [acctr"& _ 
                "ans]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT [NUMBER], [voucherno], [TYPE], [SHOP], [INVSHOP], [STATION], [INVOICE], ["& _ 
                "INVTYPE], [DATE], [fDATE], [arDATE], [sortno], [INTERNAL], [accname], [FaAccname"& _ 
                "], [ArAccname], [OtAccname], [accCode], [AMOUNT], [debit], [credita], [balance],"& _ 
                " [jobs], [prjctcod], [CREDIT], [flag1], [flag2], [flag3], [flag4], [flag5], [fla"& _ 
                "g6], [flag7], [PAID_BY], [INTERNAL1], [DETAILS], [RPDETAILS], [FaDETAILS], [ArDE"& _ 
                "TAILS], [OtDETAILS], [PERS], [MARKED], [RECONCILED], [DEL_TIME], [USER_], [comme"& _ 
                "nts], [Facomments], [Arcomments], [Otcomments], [posted], [ADD_TIME] FROM [acctr"& _ 
                "ans] WHERE ([NUMBER] = @NUMBER)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@NUMBER", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "NUMBER", Global.System.Data.DataRowVersion.Current, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Report_DataSet_oneGJ.acctransDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As Report_DataSet_oneGJ.acctransDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As Report_DataSet_oneGJ.acctransDataTable = New Report_DataSet_oneGJ.acctransDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As Report_DataSet_oneGJ.acctransDataTable, ByVal NUMBER As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (NUMBER.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NUMBER.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy(ByVal NUMBER As Global.System.Nullable(Of Decimal)) As Report_DataSet_oneGJ.acctransDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (NUMBER.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NUMBER.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As Report_DataSet_oneGJ.acctransDataTable = New Report_DataSet_oneGJ.acctransDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
