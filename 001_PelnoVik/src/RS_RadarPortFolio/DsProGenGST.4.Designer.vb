Namespace RS_RadarPortFolio
Partial Public Class DsProGenGST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GenerateEInvoiceRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GenerateEInvoice As sp_GenerateEInvoiceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SupplierSSTNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierSSTNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierSSTNo' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.SupplierSSTNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SupplierTourismTaxNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierTourismTaxNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierTourismTaxNo' in table 'sp_GenerateEInvoice' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.SupplierTourismTaxNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SupplierEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierEmail' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.SupplierEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SupplierMSICCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierMSICCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierMSICCode' in table 'sp_GenerateEInvoice' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.SupplierMSICCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SupplierActivity() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierActivityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierActivity' in table 'sp_GenerateEInvoice' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.SupplierActivityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BuyerTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerTIN' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.BuyerTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BuyerIDType() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerIDTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerIDType' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.BuyerIDTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BuyerIC() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerIC' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.BuyerICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BuyerSSTNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerSSTNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerSSTNo' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.BuyerSSTNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BuyerEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerEmail' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.BuyerEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SupplierAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierAddress' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.SupplierAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SupplierAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierAddress1' in table 'sp_GenerateEInvoice' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.SupplierAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SupplierAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierAddress2' in table 'sp_GenerateEInvoice' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.SupplierAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SupplierPostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierPostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierPostalCode' in table 'sp_GenerateEInvoice' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.SupplierPostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SupplierCity() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierCity' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.SupplierCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SupplierState() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierState' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.SupplierStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SupplierCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierCountry' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.SupplierCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BuyerAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerAddress' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.BuyerAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BuyerAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerAddress1' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.BuyerAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BuyerAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerAddress2' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.BuyerAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BuyerPostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerPostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerPostalCode' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.BuyerPostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BuyerCity() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerCity' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.BuyerCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BuyerState() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerState' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.BuyerStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BuyerCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerCountry' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.BuyerCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SupplierContactNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierContactNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierContactNo' in table 'sp_GenerateEInvoice' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.SupplierContactNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BuyerContactNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerContactNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerContactNo' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.BuyerContactNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EInvoiceVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.EInvoiceVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceVersion' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.EInvoiceVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EInvoiceType() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.EInvoiceTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceType' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.EInvoiceTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EInvoiceCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.EInvoiceCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceCode' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.EInvoiceCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OriEInvoiceRefNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.OriEInvoiceRefNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriEInvoiceRefNo' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.OriEInvoiceRefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EInvoiceDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.EInvoiceDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDate' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.EInvoiceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EInvoiceTime() As System.TimeSpan
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.EInvoiceTimeColumn),Global.System.TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceTime' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.EInvoiceTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ValidationDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.ValidationDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValidationDate' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.ValidationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SupplierDigitalSignature() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierDigitalSignatureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierDigitalSignature' in table 'sp_GenerateEInvoice' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.SupplierDigitalSignatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CurrencyCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.CurrencyCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyCode' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.CurrencyCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
