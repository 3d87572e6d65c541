Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
Partial Public Class DsProGenGST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GenerateCreditNoteRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GenerateCreditNote As sp_GenerateCreditNoteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.SupplierEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierEmail' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.SupplierEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierMSICCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.SupplierMSICCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierMSICCode' in table 'sp_GenerateCreditNote' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.SupplierMSICCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierActivity() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.SupplierActivityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierActivity' in table 'sp_GenerateCreditNote' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.SupplierActivityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyerTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.BuyerTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerTIN' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.BuyerTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyerIDType() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.BuyerIDTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerIDType' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.BuyerIDTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyerIC() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.BuyerICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerIC' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.BuyerICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyerSSTNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.BuyerSSTNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerSSTNo' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.BuyerSSTNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyerEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.BuyerEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerEmail' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.BuyerEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.SupplierAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierAddress' in table 'sp_GenerateCreditNote' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.SupplierAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.SupplierAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierAddress1' in table 'sp_GenerateCreditNote' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.SupplierAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.SupplierAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierAddress2' in table 'sp_GenerateCreditNote' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.SupplierAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierPostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.SupplierPostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierPostalCode' in table 'sp_GenerateCreditNote' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.SupplierPostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierCity() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.SupplierCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierCity' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.SupplierCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierState() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.SupplierStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierState' in table 'sp_GenerateCreditNote' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.SupplierStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.SupplierCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierCountry' in table 'sp_GenerateCreditNote' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.SupplierCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyerAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.BuyerAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerAddress' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.BuyerAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyerAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.BuyerAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerAddress1' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.BuyerAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyerAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.BuyerAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerAddress2' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.BuyerAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyerPostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.BuyerPostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerPostalCode' in table 'sp_GenerateCreditNote' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.BuyerPostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyerCity() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.BuyerCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerCity' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.BuyerCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyerState() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.BuyerStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerState' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.BuyerStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyerCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.BuyerCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerCountry' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.BuyerCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierContactNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.SupplierContactNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierContactNo' in table 'sp_GenerateCreditNote' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.SupplierContactNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyerContactNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.BuyerContactNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerContactNo' in table 'sp_GenerateCreditNote' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.BuyerContactNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.EInvoiceVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceVersion' in table 'sp_GenerateCreditNote' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.EInvoiceVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceType() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.EInvoiceTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceType' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.EInvoiceTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.EInvoiceCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceCode' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.EInvoiceCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OriEInvoiceRefNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.OriEInvoiceRefNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriEInvoiceRefNo' in table 'sp_GenerateCreditNote' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.OriEInvoiceRefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.EInvoiceDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDate' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.EInvoiceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTime() As System.TimeSpan
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.EInvoiceTimeColumn),Global.System.TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceTime' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.EInvoiceTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValidationDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.ValidationDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValidationDate' in table 'sp_GenerateCreditNote' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.ValidationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierDigitalSignature() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.SupplierDigitalSignatureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierDigitalSignature' in table 'sp_GenerateCreditNote"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.SupplierDigitalSignatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrencyCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.CurrencyCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyCode' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.CurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchangeRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.ExchangeRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExchangeRate' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.ExchangeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FrequencyOfBilling() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.FrequencyOfBillingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FrequencyOfBilling' in table 'sp_GenerateCreditNote' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.FrequencyOfBillingColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
