Namespace garviTec
Partial Public Class DataSet_acctrans
    Inherits Global.System.Data.DataSet
    
    Partial Public Class acctrans1Row
        Inherits Global.System.Data.DataRow
        
        Private tableacctrans1 As acctrans1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TYPE' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHOP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.SHOPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHOP' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.SHOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVSHOP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.INVSHOPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVSHOP' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.INVSHOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STATION() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.STATIONColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STATION' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.STATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVOICE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.INVOICEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.INVOICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVTYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.INVTYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVTYPE' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.INVTYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fDATE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.fDATEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fDATE' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.fDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property arDATE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.arDATEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arDATE' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.arDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sortno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.sortnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sortno' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.sortnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INTERNAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.INTERNALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INTERNAL' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.INTERNALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property accname() As String
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.accnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'accname' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.accnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AMOUNT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.AMOUNTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMOUNT' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.AMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property debit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.debitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'debit' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.debitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property credita() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.creditaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'credita' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.creditaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property balance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.balanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'balance' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.balanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.jobsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobs' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.jobsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prjctcod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.prjctcodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prjctcod' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.prjctcodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CREDIT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.CREDITColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.CREDITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flag1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.flag1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'flag1' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.flag1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flag2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.flag2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'flag2' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.flag2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flag3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.flag3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'flag3' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.flag3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flag4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.flag4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'flag4' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.flag4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flag5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.flag5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'flag5' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.flag5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flag6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.flag6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'flag6' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.flag6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flag7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.flag7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'flag7' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.flag7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PAID_BY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.PAID_BYColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAID_BY' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.PAID_BYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INTERNAL1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.INTERNAL1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INTERNAL1' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.INTERNAL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DETAILS() As String
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.DETAILSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DETAILS' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.DETAILSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PERS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.PERSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERS' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.PERSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MARKED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.MARKEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MARKED' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.MARKEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RECONCILED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.RECONCILEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECONCILED' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.RECONCILEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DEL_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.DEL_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEL_TIME' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.DEL_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property USER_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.USER_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USER_' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.USER_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.commentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comments' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.commentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADD_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.ADD_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADD_TIME' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.ADD_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property accCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.accCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'accCode' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.accCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaAccname() As String
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.FaAccnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaAccname' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.FaAccnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArAccname() As String
            Get
                Try 
                    Return CType(Me(Me.tableacctrans1.ArAccnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArAccname' in table 'acctrans1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacctrans1.ArAccnameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
