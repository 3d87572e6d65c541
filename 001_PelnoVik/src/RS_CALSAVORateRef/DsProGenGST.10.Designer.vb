Namespace RS_CALSAVORateRef
Partial Public Class DsProGenGST
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_GenerateEInvoiceRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MYRAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.MYRAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MYRAmount' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.MYRAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCompanyID() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.qCompanyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCompanyID' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.qCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClassCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.ClassCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClassCode' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.ClassCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.GLCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLCode' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.GLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.BillingStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingStart' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.BillingStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingEnd() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.BillingEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingEnd' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.BillingEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReturnMsg() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.ReturnMsgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnMsg' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.ReturnMsgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrorNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.ErrorNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ErrorNo' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.ErrorNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceSystem() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.SourceSystemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SourceSystem' in table 'sp_GenerateEInvoice' is DBNull"& _ 
                            "."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.SourceSystemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EntityCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.EntityCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityCode' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.EntityCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BranchCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.BranchCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BranchCode' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.BranchCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.EInvoiceFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceFlag' in table 'sp_GenerateEInvoice' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.EInvoiceFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProductCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.ProductCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductCode' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.ProductCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrnCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.TrnCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrnCode' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.TrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UserID() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.UserIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserID' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.DefaultNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultNo' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.DefaultNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.DefaultDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultDt' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.DefaultDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.DefaultAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultAmt' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.DefaultAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultNo2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.DefaultNo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultNo2' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.DefaultNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultDt2() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.DefaultDt2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultDt2' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.DefaultDt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultAmt2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.DefaultAmt2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultAmt2' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.DefaultAmt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.KeyInByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.KeyInDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultNo1() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.DefaultNo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultNo1' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.DefaultNo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultNo3() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.DefaultNo3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultNo3' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.DefaultNo3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultNo4() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.DefaultNo4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultNo4' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.DefaultNo4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultNo5() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.DefaultNo5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultNo5' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.DefaultNo5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultNo6() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.DefaultNo6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultNo6' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.DefaultNo6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceType2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.EInvoiceType2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceType2' in table 'sp_GenerateEInvoice' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.EInvoiceType2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyerBankAccountNo2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerBankAccountNo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerBankAccountNo2' in table 'sp_GenerateEInvoice' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.BuyerBankAccountNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierBankAccountNo2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierBankAccountNo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierBankAccountNo2' in table 'sp_GenerateEInvoice' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.SupplierBankAccountNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceCode2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.EInvoiceCode2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceCode2' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.EInvoiceCode2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OriEInvoiceRefNo2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.OriEInvoiceRefNo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriEInvoiceRefNo2' in table 'sp_GenerateEInvoice' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.OriEInvoiceRefNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyerCity2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerCity2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerCity2' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.BuyerCity2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
