Namespace garviTec.DataSet_CompanyTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class companyTableAdapter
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
            tableMapping.DataSetTable = "company"
            tableMapping.ColumnMappings.Add("NAME1", "NAME1")
            tableMapping.ColumnMappings.Add("NAME2", "NAME2")
            tableMapping.ColumnMappings.Add("ADDRESS1", "ADDRESS1")
            tableMapping.ColumnMappings.Add("ADDRESS2", "ADDRESS2")
            tableMapping.ColumnMappings.Add("ADDRESS3", "ADDRESS3")
            tableMapping.ColumnMappings.Add("ADDRESS4", "ADDRESS4")
            tableMapping.ColumnMappings.Add("ADDRESS5", "ADDRESS5")
            tableMapping.ColumnMappings.Add("FAX", "FAX")
            tableMapping.ColumnMappings.Add("DETAILS1", "DETAILS1")
            tableMapping.ColumnMappings.Add("DETAILS2", "DETAILS2")
            tableMapping.ColumnMappings.Add("DETAILS3", "DETAILS3")
            tableMapping.ColumnMappings.Add("DATE", "DATE")
            tableMapping.ColumnMappings.Add("INTERNET", "INTERNET")
            tableMapping.ColumnMappings.Add("EMAIL", "EMAIL")
            tableMapping.ColumnMappings.Add("PROG_PATH", "PROG_PATH")
            tableMapping.ColumnMappings.Add("FORM_PATH", "FORM_PATH")
            tableMapping.ColumnMappings.Add("DBF_PATH", "DBF_PATH")
            tableMapping.ColumnMappings.Add("RPT_PATH", "RPT_PATH")
            tableMapping.ColumnMappings.Add("TEMP_PATH", "TEMP_PATH")
            tableMapping.ColumnMappings.Add("ABN", "ABN")
            tableMapping.ColumnMappings.Add("INC_TAX", "INC_TAX")
            tableMapping.ColumnMappings.Add("INVOICEHDR", "INVOICEHDR")
            tableMapping.ColumnMappings.Add("CNOTEHDR", "CNOTEHDR")
            tableMapping.ColumnMappings.Add("CNOTEMSG", "CNOTEMSG")
            tableMapping.ColumnMappings.Add("INVOICEMSG", "INVOICEMSG")
            tableMapping.ColumnMappings.Add("QUOTEHDR", "QUOTEHDR")
            tableMapping.ColumnMappings.Add("QUOTEMSG", "QUOTEMSG")
            tableMapping.ColumnMappings.Add("LAYBYHDR", "LAYBYHDR")
            tableMapping.ColumnMappings.Add("LAYBYMSG", "LAYBYMSG")
            tableMapping.ColumnMappings.Add("PORDERHDR", "PORDERHDR")
            tableMapping.ColumnMappings.Add("PORDERMSG", "PORDERMSG")
            tableMapping.ColumnMappings.Add("DIGITS", "DIGITS")
            tableMapping.ColumnMappings.Add("DOCKETH1", "DOCKETH1")
            tableMapping.ColumnMappings.Add("DOCKETH2", "DOCKETH2")
            tableMapping.ColumnMappings.Add("DOCKETH3", "DOCKETH3")
            tableMapping.ColumnMappings.Add("DOCKETH4", "DOCKETH4")
            tableMapping.ColumnMappings.Add("DOCKETF1", "DOCKETF1")
            tableMapping.ColumnMappings.Add("DOCKETF2", "DOCKETF2")
            tableMapping.ColumnMappings.Add("DOCKETF3", "DOCKETF3")
            tableMapping.ColumnMappings.Add("DOCKETF4", "DOCKETF4")
            tableMapping.ColumnMappings.Add("LOGO", "LOGO")
            tableMapping.ColumnMappings.Add("SIMAGE1", "SIMAGE1")
            tableMapping.ColumnMappings.Add("SIMAGE2", "SIMAGE2")
            tableMapping.ColumnMappings.Add("SPICTURE", "SPICTURE")
            tableMapping.ColumnMappings.Add("PROGNAME", "PROGNAME")
            tableMapping.ColumnMappings.Add("CCURRENCY", "CCURRENCY")
            tableMapping.ColumnMappings.Add("DCKT_PNTS", "DCKT_PNTS")
            tableMapping.ColumnMappings.Add("DCKT_AMNT", "DCKT_AMNT")
            tableMapping.ColumnMappings.Add("DCKT_EXPRY", "DCKT_EXPRY")
            tableMapping.ColumnMappings.Add("DCKT_ACC", "DCKT_ACC")
            tableMapping.ColumnMappings.Add("INV_F_NAME", "INV_F_NAME")
            tableMapping.ColumnMappings.Add("PUR_F_NAME", "PUR_F_NAME")
            tableMapping.ColumnMappings.Add("SGROUP1", "SGROUP1")
            tableMapping.ColumnMappings.Add("SGROUP2", "SGROUP2")
            tableMapping.ColumnMappings.Add("SGROUP3", "SGROUP3")
            tableMapping.ColumnMappings.Add("XPORT_PATH", "XPORT_PATH")
            tableMapping.ColumnMappings.Add("IPORT_PATH", "IPORT_PATH")
            tableMapping.ColumnMappings.Add("NUMFORMAT", "NUMFORMAT")
            tableMapping.ColumnMappings.Add("PRINTDCTS", "PRINTDCTS")
            tableMapping.ColumnMappings.Add("LOGOimg", "LOGOimg")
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
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [NAME1], [NAME2], [ADDRESS1], [ADDRESS2], [ADDRESS3], [ADDRESS4], [ADDRES"& _ 
                "S5], [FAX], [DETAILS1], [DETAILS2], [DETAILS3], [DATE], [INTERNET], [EMAIL], [PR"& _ 
                "OG_PATH], [FORM_PATH], [DBF_PATH], [RPT_PATH], [TEMP_PATH], [ABN], [INC_TAX], [I"& _ 
                "NVOICEHDR], [CNOTEHDR], [CNOTEMSG], [INVOICEMSG], [QUOTEHDR], [QUOTEMSG], [LAYBY"& _ 
                "HDR], [LAYBYMSG], [PORDERHDR], [PORDERMSG], [DIGITS], [DOCKETH1], [DOCKETH2], [D"& _ 
                "OCKETH3], [DOCKETH4], [DOCKETF1], [DOCKETF2], [DOCKETF3], [DOCKETF4], [LOGO], [S"& _ 
                "IMAGE1], [SIMAGE2], [SPICTURE], [PROGNAME], [CCURRENCY], [DCKT_PNTS], [DCKT_AMNT"& _ 
                "], [DCKT_EXPRY], [DCKT_ACC], [INV_F_NAME], [PUR_F_NAME], [SGROUP1], [SGROUP2], ["& _ 
                "SGROUP3], [XPORT_PATH], [IPORT_PATH], [NUMFORMAT], [PRINTDCTS], [LOGOimg] FROM ["& _ 
                "company]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet_Company.companyDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DataSet_Company.companyDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet_Company.companyDataTable = New DataSet_Company.companyDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
