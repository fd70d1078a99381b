Namespace talvovio
Partial Public Class DataSet_journal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class voucher_hdrDataTable
        Inherits Global.System.Data.TypedTableBase(Of voucher_hdrRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnvoucherid As Global.System.Data.DataColumn
        
        Private columnRefID As Global.System.Data.DataColumn
        
        Private columnisTemp As Global.System.Data.DataColumn
        
        Private columnfdate As Global.System.Data.DataColumn
        
        Private columndate As Global.System.Data.DataColumn
        
        Private columnentryFdate As Global.System.Data.DataColumn
        
        Private columnEntryDate As Global.System.Data.DataColumn
        
        Private columnoperatorID As Global.System.Data.DataColumn
        
        Private columnScanedDocsID As Global.System.Data.DataColumn
        
        Private columnQuickScanedDoc As Global.System.Data.DataColumn
        
        Private columncomments As Global.System.Data.DataColumn
        
        Private columncontractID As Global.System.Data.DataColumn
        
        Private columnVoucherType As Global.System.Data.DataColumn
        
        Private columnVGroup As Global.System.Data.DataColumn
        
        Private columnAbsID As Global.System.Data.DataColumn
        
        Private columnApproved As Global.System.Data.DataColumn
        
        Private columnconfirmed As Global.System.Data.DataColumn
        
        Private columnStoreID As Global.System.Data.DataColumn
        
        Private columnAccountantID As Global.System.Data.DataColumn
        
        Private columnAccountancyBYID As Global.System.Data.DataColumn
        
        Private columnArrangedBYID As Global.System.Data.DataColumn
        
        Private columnPrintFooter As Global.System.Data.DataColumn
        
        Private columnPrintHeader As Global.System.Data.DataColumn
        
        Private columncurrencyID As Global.System.Data.DataColumn
        
        Private columnCurrencyRate As Global.System.Data.DataColumn
        
        Private columnReverseAccountID As Global.System.Data.DataColumn
        
        Private columnfdateofApproved As Global.System.Data.DataColumn
        
        Private columnDateofApproved As Global.System.Data.DataColumn
        
        Private columnNotsaved As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StoreIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoreID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountantIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountantID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountancyBYIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountancyBYID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ArrangedBYIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArrangedBYID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrintFooterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintFooter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrintHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintHeader
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property currencyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrencyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CurrencyRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReverseAccountIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReverseAccountID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fdateofApprovedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfdateofApproved
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateofApprovedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateofApproved
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NotsavedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotsaved
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As voucher_hdrRow
            Get
                Return CType(Me.Rows(index),voucher_hdrRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event voucher_hdrRowChanging As voucher_hdrRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event voucher_hdrRowChanged As voucher_hdrRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event voucher_hdrRowDeleting As voucher_hdrRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event voucher_hdrRowDeleted As voucher_hdrRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addvoucher_hdrRow(ByVal row As voucher_hdrRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addvoucher_hdrRow( _
                    ByVal id As Integer,  _
                    ByVal voucherid As Integer,  _
                    ByVal RefID As String,  _
                    ByVal isTemp As Boolean,  _
                    ByVal fdate As String,  _
                    ByVal _date As Date,  _
                    ByVal entryFdate As String,  _
                    ByVal EntryDate As Date,  _
                    ByVal operatorID As Integer,  _
                    ByVal ScanedDocsID As Integer,  _
                    ByVal QuickScanedDoc() As Byte,  _
                    ByVal comments As String,  _
                    ByVal contractID As Integer,  _
                    ByVal VoucherType As Integer,  _
                    ByVal VGroup As Integer,  _
                    ByVal AbsID As Integer,  _
                    ByVal Approved As Boolean,  _
                    ByVal confirmed As Boolean,  _
                    ByVal StoreID As Integer,  _
                    ByVal AccountantID As Integer,  _
                    ByVal AccountancyBYID As Integer,  _
                    ByVal ArrangedBYID As Integer,  _
                    ByVal PrintFooter As String,  _
                    ByVal PrintHeader As String,  _
                    ByVal currencyID As Integer,  _
                    ByVal CurrencyRate As Decimal,  _
                    ByVal ReverseAccountID As Integer,  _
                    ByVal fdateofApproved As String,  _
                    ByVal DateofApproved As Date,  _
                    ByVal Notsaved As Boolean) As voucher_hdrRow
            Dim rowvoucher_hdrRow As voucher_hdrRow = CType(Me.NewRow,voucher_hdrRow)
            Dim columnValuesArray() As Object = New Object() {id, voucherid, RefID, isTemp, fdate, _date, entryFdate, EntryDate, operatorID, ScanedDocsID, QuickScanedDoc, comments, contractID, VoucherType, VGroup, AbsID, Approved, confirmed, StoreID, AccountantID, AccountancyBYID, ArrangedBYID, PrintFooter, PrintHeader, currencyID, CurrencyRate, ReverseAccountID, fdateofApproved, DateofApproved, Notsaved}
            rowvoucher_hdrRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvoucher_hdrRow)
            Return rowvoucher_hdrRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As voucher_hdrDataTable = CType(MyBase.Clone,voucher_hdrDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New voucher_hdrDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnvoucherid = MyBase.Columns("voucherid")
            Me.columnRefID = MyBase.Columns("RefID")
            Me.columnisTemp = MyBase.Columns("isTemp")
            Me.columnfdate = MyBase.Columns("fdate")
            Me.columndate = MyBase.Columns("date")
            Me.columnentryFdate = MyBase.Columns("entryFdate")
            Me.columnEntryDate = MyBase.Columns("EntryDate")
            Me.columnoperatorID = MyBase.Columns("operatorID")
            Me.columnScanedDocsID = MyBase.Columns("ScanedDocsID")
            Me.columnQuickScanedDoc = MyBase.Columns("QuickScanedDoc")
            Me.columncomments = MyBase.Columns("comments")
            Me.columncontractID = MyBase.Columns("contractID")
            Me.columnVoucherType = MyBase.Columns("VoucherType")
            Me.columnVGroup = MyBase.Columns("VGroup")
            Me.columnAbsID = MyBase.Columns("AbsID")
            Me.columnApproved = MyBase.Columns("Approved")
            Me.columnconfirmed = MyBase.Columns("confirmed")
            Me.columnStoreID = MyBase.Columns("StoreID")
            Me.columnAccountantID = MyBase.Columns("AccountantID")
            Me.columnAccountancyBYID = MyBase.Columns("AccountancyBYID")
            Me.columnArrangedBYID = MyBase.Columns("ArrangedBYID")
            Me.columnPrintFooter = MyBase.Columns("PrintFooter")
            Me.columnPrintHeader = MyBase.Columns("PrintHeader")
            Me.columncurrencyID = MyBase.Columns("currencyID")
            Me.columnCurrencyRate = MyBase.Columns("CurrencyRate")
            Me.columnReverseAccountID = MyBase.Columns("ReverseAccountID")
            Me.columnfdateofApproved = MyBase.Columns("fdateofApproved")
            Me.columnDateofApproved = MyBase.Columns("DateofApproved")
            Me.columnNotsaved = MyBase.Columns("Notsaved")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnvoucherid = New Global.System.Data.DataColumn("voucherid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvoucherid)
            Me.columnRefID = New Global.System.Data.DataColumn("RefID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefID)
            Me.columnisTemp = New Global.System.Data.DataColumn("isTemp", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisTemp)
            Me.columnfdate = New Global.System.Data.DataColumn("fdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfdate)
            Me.columndate = New Global.System.Data.DataColumn("date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columndate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "dateColumn")
            Me.columndate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columndate")
            Me.columndate.ExtendedProperties.Add("Generator_UserColumnName", "date")
            MyBase.Columns.Add(Me.columndate)
            Me.columnentryFdate = New Global.System.Data.DataColumn("entryFdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentryFdate)
            Me.columnEntryDate = New Global.System.Data.DataColumn("EntryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntryDate)
            Me.columnoperatorID = New Global.System.Data.DataColumn("operatorID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoperatorID)
            Me.columnScanedDocsID = New Global.System.Data.DataColumn("ScanedDocsID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScanedDocsID)
            Me.columnQuickScanedDoc = New Global.System.Data.DataColumn("QuickScanedDoc", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuickScanedDoc)
            Me.columncomments = New Global.System.Data.DataColumn("comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomments)
            Me.columncontractID = New Global.System.Data.DataColumn("contractID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontractID)
            Me.columnVoucherType = New Global.System.Data.DataColumn("VoucherType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherType)
            Me.columnVGroup = New Global.System.Data.DataColumn("VGroup", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVGroup)
            Me.columnAbsID = New Global.System.Data.DataColumn("AbsID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbsID)
            Me.columnApproved = New Global.System.Data.DataColumn("Approved", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApproved)
            Me.columnconfirmed = New Global.System.Data.DataColumn("confirmed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconfirmed)
            Me.columnStoreID = New Global.System.Data.DataColumn("StoreID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoreID)
            Me.columnAccountantID = New Global.System.Data.DataColumn("AccountantID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountantID)
            Me.columnAccountancyBYID = New Global.System.Data.DataColumn("AccountancyBYID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountancyBYID)
            Me.columnArrangedBYID = New Global.System.Data.DataColumn("ArrangedBYID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArrangedBYID)
            Me.columnPrintFooter = New Global.System.Data.DataColumn("PrintFooter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintFooter)
            Me.columnPrintHeader = New Global.System.Data.DataColumn("PrintHeader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintHeader)
            Me.columncurrencyID = New Global.System.Data.DataColumn("currencyID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrencyID)
            Me.columnCurrencyRate = New Global.System.Data.DataColumn("CurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyRate)
            Me.columnReverseAccountID = New Global.System.Data.DataColumn("ReverseAccountID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReverseAccountID)
            Me.columnfdateofApproved = New Global.System.Data.DataColumn("fdateofApproved", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfdateofApproved)
            Me.columnDateofApproved = New Global.System.Data.DataColumn("DateofApproved", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateofApproved)
            Me.columnNotsaved = New Global.System.Data.DataColumn("Notsaved", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotsaved)
            Me.columnid.AllowDBNull = false
            Me.columnRefID.MaxLength = 50
            Me.columnfdate.MaxLength = 10
            Me.columnentryFdate.MaxLength = 10
            Me.columncomments.MaxLength = 550
            Me.columnPrintFooter.MaxLength = 850
            Me.columnPrintHeader.MaxLength = 850
            Me.columnfdateofApproved.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newvoucher_hdrRow() As voucher_hdrRow
            Return CType(Me.NewRow,voucher_hdrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New voucher_hdrRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(voucher_hdrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.voucher_hdrRowChangedEvent) Is Nothing) Then
                RaiseEvent voucher_hdrRowChanged(Me, New voucher_hdrRowChangeEvent(CType(e.Row,voucher_hdrRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.voucher_hdrRowChangingEvent) Is Nothing) Then
                RaiseEvent voucher_hdrRowChanging(Me, New voucher_hdrRowChangeEvent(CType(e.Row,voucher_hdrRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.voucher_hdrRowDeletedEvent) Is Nothing) Then
                RaiseEvent voucher_hdrRowDeleted(Me, New voucher_hdrRowChangeEvent(CType(e.Row,voucher_hdrRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.voucher_hdrRowDeletingEvent) Is Nothing) Then
                RaiseEvent voucher_hdrRowDeleting(Me, New voucher_hdrRowChangeEvent(CType(e.Row,voucher_hdrRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removevoucher_hdrRow(ByVal row As voucher_hdrRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet_journal = New DataSet_journal()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "voucher_hdrDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class voucher_dtlsRow
        Inherits Global.System.Data.DataRow
        
        Private tablevoucher_dtls As voucher_dtlsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevoucher_dtls = CType(Me.Table,voucher_dtlsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_dtls.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'voucher_dtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_dtls.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sortno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_dtls.sortnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sortno' in table 'voucher_dtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_dtls.sortnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property accountID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_dtls.accountIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'accountID' in table 'voucher_dtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_dtls.accountIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property accountName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_dtls.accountNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'accountName' in table 'voucher_dtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_dtls.accountNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property scanedDoc() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_dtls.scanedDocColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'scanedDoc' in table 'voucher_dtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_dtls.scanedDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScandocsID() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablevoucher_dtls.ScandocsIDColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScandocsID' in table 'voucher_dtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevoucher_dtls.ScandocsIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
