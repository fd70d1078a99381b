Option Strict Off
Option Explicit On

Namespace garviTec
Partial Public Class AccTrans_DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class acctrans_cashRow
        Inherits Global.System.Data.DataRow
        
        Private tableacctrans_cash As acctrans_cashDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [TYPE]() As String
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TYPE' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHOP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.SHOPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHOP' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.SHOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVSHOP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.INVSHOPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVSHOP' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.INVSHOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STATION() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.STATIONColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STATION' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.STATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVOICE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.INVOICEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.INVOICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVTYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.INVTYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVTYPE' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.INVTYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fDATE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.fDATEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fDATE' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.fDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property arDATE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.arDATEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arDATE' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.arDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sortno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.sortnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sortno' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.sortnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INTERNAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.INTERNALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INTERNAL' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.INTERNALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property accname() As String
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.accnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'accname' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.accnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaAccname() As String
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.FaAccnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaAccname' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.FaAccnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArAccname() As String
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.ArAccnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArAccname' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.ArAccnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtAccname() As String
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.OtAccnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtAccname' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.OtAccnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property accCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.accCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'accCode' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.accCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AMOUNT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.AMOUNTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMOUNT' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.AMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property debit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.debitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'debit' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.debitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property credita() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.creditaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'credita' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.creditaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property balance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.balanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'balance' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.balanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.jobsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobs' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.jobsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prjctcod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.prjctcodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prjctcod' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.prjctcodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CREDIT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.CREDITColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.CREDITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flag1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.flag1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'flag1' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.flag1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flag2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.flag2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'flag2' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.flag2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flag3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.flag3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'flag3' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.flag3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flag4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.flag4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'flag4' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.flag4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flag5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.flag5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'flag5' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.flag5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flag6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.flag6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'flag6' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.flag6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flag7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.flag7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'flag7' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.flag7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PAID_BY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.PAID_BYColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAID_BY' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.PAID_BYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INTERNAL1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.INTERNAL1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INTERNAL1' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.INTERNAL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DETAILS() As String
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.DETAILSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DETAILS' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.DETAILSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaDETAILS() As String
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.FaDETAILSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaDETAILS' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.FaDETAILSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArDETAILS() As String
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.ArDETAILSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArDETAILS' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.ArDETAILSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtDETAILS() As String
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.OtDETAILSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtDETAILS' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.OtDETAILSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PERS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.PERSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERS' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.PERSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MARKED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacctrans_cash.MARKEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MARKED' in table 'acctrans_cash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans_cash.MARKEDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
