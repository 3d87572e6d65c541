' Gives typed access to the columns of two DataSet row classes. Each property reads or writes one
' column through the DataRow indexer, using a column object held by the row's typed table field. A
' getter casts the stored Object to the property's type. When the cell holds DBNull that cast
' fails, and most getters rethrow the failure as a StrongTypingException that names the column and
' table. The paired IsXNull and SetXNull members test for or store DBNull, so callers should test
' before reading. The second row class caches its typed table in its constructor, and every
' accessor there uses that cached reference.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_CALSAVORateRef
Partial Public Class DsProGenGST
    Inherits DataSet
    
    Partial Public Class sp_GenerateGSTGAFRow
        Inherits DataRow
        
        ''' <summary>
        ''' Me(column) returns Object, and CType turns it into a String. A cell holding DBNull
        ''' cannot be cast that way, so this read fails unless IsqClientCodeNull was checked first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qClientCode() As String
            Get
                ' The Try only translates the InvalidCastException into a StrongTypingException
                ' with a readable message. The original exception is kept as InnerException, so
                ' callers that catch StrongTypingException still see the underlying cast failure.
                Try 
                    Return CType(Me(Me.tablesp_GenerateGSTGAF.qClientCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qClientCode' in table 'sp_GenerateGSTGAF' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer stores the value in the row's current version. For a
                ' row already in its table with RowState Unchanged, the write moves it to
                ' Modified. To mark the cell as a database null, use SetqClientCodeNull.
                Me(Me.tablesp_GenerateGSTGAF.qClientCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: if the result set carried NULL for ItemType, IsItemTypeNull returns True.
        ''' Reading this property then throws a StrongTypingException whose message names 'ItemType'
        ''' and 'sp_GenerateGSTGAF'.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemType() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGSTGAF.ItemTypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ItemType' in table 'sp_GenerateGSTGAF' is DBNull.", e)
                End Try
            End Get
            Set
                ' The DataColumn's declared type governs what the indexer accepts. A String passed
                ' here is stored as is.
                Me(Me.tablesp_GenerateGSTGAF.ItemTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read pattern as the other String columns. The catch handles any
        ''' InvalidCastException, although its message always blames DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTaxCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGSTGAF.qTaxCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qTaxCode' in table 'sp_GenerateGSTGAF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGSTGAF.qTaxCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so a missing cell cannot be returned as Nothing. CType(DBNull,
        ''' Date) fails, and the getter throws instead of returning a default date.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrnDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGSTGAF.TrnDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TrnDate' in table 'sp_GenerateGSTGAF' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Date is stored as given, including any time part. Nothing in this setter
                ' truncates it to a calendar day.
                Me(Me.tablesp_GenerateGSTGAF.TrnDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored String unchanged. Trimming or case normalisation, if any
        ''' is wanted, is left to the caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Currency() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGSTGAF.CurrencyColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Currency' in table 'sp_GenerateGSTGAF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGSTGAF.CurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored and returned as Double, so the value carries binary floating-point precision. For
        ''' example, 0.1 cannot be held exactly, unlike the Decimal columns ValueOfGood and
        ''' GSTValue.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchangeRateSF() As Double
            Get
                Try 
                    ' CType from a boxed Double unboxes directly. DBNull is the case that reaches
                    ' the catch below.
                    Return CType(Me(Me.tablesp_GenerateGSTGAF.ExchangeRateSFColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ExchangeRateSF' in table 'sp_GenerateGSTGAF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGSTGAF.ExchangeRateSFColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps base-ten digits exactly: setting 100.50D and reading it back yields
        ''' 100.50. A DBNull cell throws, as the other getters do.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueOfGood() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGSTGAF.ValueOfGoodColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ValueOfGood' in table 'sp_GenerateGSTGAF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGSTGAF.ValueOfGoodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a Double, while ValueOfGood and GSTValue are Decimal. In VB, arithmetic mixing
        ''' the two yields a Double unless one side is converted. For example, CDec(row.GSTRate) *
        ''' row.ValueOfGood stays Decimal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGSTGAF.GSTRateColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GSTRate' in table 'sp_GenerateGSTGAF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGSTGAF.GSTRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Decimal read mirrors ValueOfGood. Converting to Decimal keeps a stored amount such
        ''' as 7.00 exact for later sums.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGSTGAF.GSTValueColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GSTValue' in table 'sp_GenerateGSTGAF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGSTGAF.GSTValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The period is handled as an opaque String. This getter applies no parsing or format
        ''' check to it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubmitPeriod() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGSTGAF.SubmitPeriodColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SubmitPeriod' in table 'sp_GenerateGSTGAF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGSTGAF.SubmitPeriodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull checks the cell's current version for DBNull and does not throw for a
        ''' null cell. That makes it the test to use before a typed read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqGAFTrnIDNull() As Boolean
            ' On a deleted row the current version no longer exists. There, DataRow.IsNull raises
            ' DeletedRowInaccessibleException, just as the indexer reads and writes do.
            Return Me.IsNull(Me.tablesp_GenerateGSTGAF.qGAFTrnIDColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the same object as DBNull.Value. Writing it through the indexer marks
        ''' the cell as a database null, after which IsqGAFTrnIDNull returns True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqGAFTrnIDNull()
            Me(Me.tablesp_GenerateGSTGAF.qGAFTrnIDColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the qScrTrnID cell via its column object. The result follows whatever the most
        ''' recent write or SetqScrTrnIDNull left there.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqScrTrnIDNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGSTGAF.qScrTrnIDColumn)
        End Function
        
        ''' <summary>
        ''' After this call, IsqScrTrnIDNull returns True until another value is written to the
        ''' column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqScrTrnIDNull()
            Me(Me.tablesp_GenerateGSTGAF.qScrTrnIDColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only when the current version of the cell is DBNull. A stored empty String
        ''' still counts as a value here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqScrPolicyNoNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGSTGAF.qScrPolicyNoColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull through the indexer. The same RowState change applies as for any other
        ''' write to an attached row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqScrPolicyNoNull()
            Me(Me.tablesp_GenerateGSTGAF.qScrPolicyNoColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the ScrUnderlyingValue cell with DataRow.IsNull, without casting it. A null cell
        ''' therefore never raises an exception here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsScrUnderlyingValueNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGSTGAF.ScrUnderlyingValueColumn)
        End Function
        
        ''' <summary>
        ''' Clears the ScrUnderlyingValue cell to DBNull. IsScrUnderlyingValueNull reads the same
        ''' column object, so the two always agree.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetScrUnderlyingValueNull()
            Me(Me.tablesp_GenerateGSTGAF.ScrUnderlyingValueColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Uses the same column reference as SetTaxInvoiceNull. A True result means the most recent
        ''' write was DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTaxInvoiceNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGSTGAF.TaxInvoiceColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTaxInvoiceNull()
            Me(Me.tablesp_GenerateGSTGAF.TaxInvoiceColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like the other Is...Null members, this asks only about DBNull and does not inspect the
        ''' stored value's content.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqRecTypeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGSTGAF.qRecTypeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqRecTypeNull()
            Me(Me.tablesp_GenerateGSTGAF.qRecTypeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the qClientCode getter. When this returns True, reading qClientCode throws
        ''' StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqClientCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGSTGAF.qClientCodeColumn)
        End Function
        
        ''' <summary>
        ''' After this call, the qClientCode getter throws until a String is assigned again through
        ''' its setter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqClientCodeNull()
            Me(Me.tablesp_GenerateGSTGAF.qClientCodeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for ItemType. Test this before reading to avoid the exception path in the getter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsItemTypeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGSTGAF.ItemTypeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetItemTypeNull()
            Me(Me.tablesp_GenerateGSTGAF.ItemTypeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True exactly when the qTaxCode getter would hit its DBNull catch.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqTaxCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGSTGAF.qTaxCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqTaxCodeNull()
            Me(Me.tablesp_GenerateGSTGAF.qTaxCodeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading TrnDate, because that getter has no fallback value for a null
        ''' date.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrnDateNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGSTGAF.TrnDateColumn)
        End Function
        
        ''' <summary>
        ''' Leaves TrnDate as DBNull rather than any sentinel date. Readers must use IsTrnDateNull
        ''' to detect it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrnDateNull()
            Me(Me.tablesp_GenerateGSTGAF.TrnDateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the Currency getter, which throws on DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGSTGAF.CurrencyColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCurrencyNull()
            Me(Me.tablesp_GenerateGSTGAF.CurrencyColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before ExchangeRateSF. The Double getter does not turn DBNull into 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExchangeRateSFNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGSTGAF.ExchangeRateSFColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExchangeRateSFNull()
            Me(Me.tablesp_GenerateGSTGAF.ExchangeRateSFColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A null ValueOfGood is distinct from a stored 0D. Only DBNull makes this return True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValueOfGoodNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGSTGAF.ValueOfGoodColumn)
        End Function
        
        ''' <summary>
        ''' Marks ValueOfGood as DBNull. Its getter then throws rather than returning 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValueOfGoodNull()
            Me(Me.tablesp_GenerateGSTGAF.ValueOfGoodColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for GSTRate. DBNull here is not reported as a zero rate.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTRateNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGSTGAF.GSTRateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTRateNull()
            Me(Me.tablesp_GenerateGSTGAF.GSTRateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for GSTValue. When this returns True, the Decimal getter throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTValueNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGSTGAF.GSTValueColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTValueNull()
            Me(Me.tablesp_GenerateGSTGAF.GSTValueColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for SubmitPeriod. This returns True only for DBNull, not for an empty String.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSubmitPeriodNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGSTGAF.SubmitPeriodColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to SubmitPeriod. Its getter then fails until a String is stored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSubmitPeriodNull()
            Me(Me.tablesp_GenerateGSTGAF.SubmitPeriodColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spSplitServNGSTFeeRow
        Inherits DataRow
        
        ''' <summary>
        ''' Holds the row's table cast once to its typed class in the constructor. Every column
        ''' reference below goes through this field to reach the table's column objects.
        ''' </summary>
        Private tablespSplitServNGSTFee As spSplitServNGSTFeeDataTable
        
        ''' <summary>
        ''' The constructor is Friend and takes a DataRowBuilder. Rows are therefore produced by the
        ''' owning DataTable's row-creation path, not by callers directly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' MyBase.New(rb) binds the row to its table. Me.Table is read only after this call,
            ' which is why the cast comes second.
            MyBase.New(rb)
            ' If the building table is not a spSplitServNGSTFeeDataTable, CType throws
            ' InvalidCastException here and no row is produced.
            Me.tablespSplitServNGSTFee = CType(Me.Table,spSplitServNGSTFeeDataTable)
        End Sub
        
        ''' <summary>
        ''' There is no Try here. A DBNull TBDate surfaces as a plain InvalidCastException from
        ''' CType, so a handler written only for StrongTypingException would not catch it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TBDate() As Date
            Get
                Return CType(Me(Me.tablespSplitServNGSTFee.TBDateColumn),Date)
            End Get
            Set
                ' Stores the Date through the cached column reference. For an attached row the
                ' usual indexer rules and RowState change apply.
                Me(Me.tablespSplitServNGSTFee.TBDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unwrapped read, like TBDate. A DBNull cell here raises InvalidCastException directly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablespSplitServNGSTFee.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablespSplitServNGSTFee.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also unwrapped, so a null currency code fails with a bare cast exception that names no
        ''' column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tablespSplitServNGSTFee.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tablespSplitServNGSTFee.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The fourth of the four unwrapped getters in this class; the others are TBDate, qFundCode
        ''' and qCurrencyCode. From qSplitGL onward, getters translate the cast failure.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLCode() As String
            Get
                Return CType(Me(Me.tablespSplitServNGSTFee.GLCodeColumn),String)
            End Get
            Set
                Me(Me.tablespSplitServNGSTFee.GLCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The wrapped read resumes here. DBNull becomes a StrongTypingException naming 'qSplitGL'
        ''' and 'spSplitServNGSTFee'.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSplitGL() As String
            Get
                Try 
                    Return CType(Me(Me.tablespSplitServNGSTFee.qSplitGLColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qSplitGL' in table 'spSplitServNGSTFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespSplitServNGSTFee.qSplitGLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the payment type String unchanged. A DBNull cell is reported with the column and
        ''' table name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qPaymentType() As String
            Get
                Try 
                    Return CType(Me(Me.tablespSplitServNGSTFee.qPaymentTypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qPaymentType' in table 'spSplitServNGSTFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespSplitServNGSTFee.qPaymentTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads Description through the cached table field. Null handling matches qSplitGL.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablespSplitServNGSTFee.DescriptionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Description' in table 'spSplitServNGSTFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespSplitServNGSTFee.DescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This and the next five properties share one pattern: a String read with DBNull rethrown
        ''' as StrongTypingException, and a direct indexer write.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SplitDrGL() As String
            Get
                Try 
                    Return CType(Me(Me.tablespSplitServNGSTFee.SplitDrGLColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SplitDrGL' in table 'spSplitServNGSTFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespSplitServNGSTFee.SplitDrGLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The read pairs with SplitDrGL. Each column is read independently, and nothing here
        ''' checks the two against each other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SplitCrGL() As String
            Get
                Try 
                    Return CType(Me(Me.tablespSplitServNGSTFee.SplitCrGLColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SplitCrGL' in table 'spSplitServNGSTFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespSplitServNGSTFee.SplitCrGLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the ServDrGL cell as a String. Apart from its column and message text, this code
        ''' is the same as the other wrapped getters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ServDrGL() As String
            Get
                Try 
                    Return CType(Me(Me.tablespSplitServNGSTFee.ServDrGLColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ServDrGL' in table 'spSplitServNGSTFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespSplitServNGSTFee.ServDrGLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A null ServCrGL raises StrongTypingException. Nothing here substitutes an empty String.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ServCrGL() As String
            Get
                Try 
                    Return CType(Me(Me.tablespSplitServNGSTFee.ServCrGLColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ServCrGL' in table 'spSplitServNGSTFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespSplitServNGSTFee.ServCrGLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the GSTDrGL column. A value written by the setter is returned as is on the next
        ''' read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTDrGL() As String
            Get
                Try 
                    Return CType(Me(Me.tablespSplitServNGSTFee.GSTDrGLColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GSTDrGL' in table 'spSplitServNGSTFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespSplitServNGSTFee.GSTDrGLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last wrapped getter in the class. A DBNull cell here raises StrongTypingException naming
        ''' 'GSTCrGL' and 'spSplitServNGSTFee'.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTCrGL() As String
            Get
                Try 
                    Return CType(Me(Me.tablespSplitServNGSTFee.GSTCrGLColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GSTCrGL' in table 'spSplitServNGSTFee' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the String through the cached column. Any later read comes from the same
                ' cell in the row's current version.
                Me(Me.tablespSplitServNGSTFee.GSTCrGLColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
