' Typed DataRow classes nested in the dsCALSAVOCompliance DataSet give strongly typed access to
' the cells of several compliance limit tables: stock attributes and stock names, price, tenor,
' transaction and approval limits, threshold tiers and fund-group limit types. A row is built by
' its table through a DataRowBuilder. The constructors shown cast the row's Table to the matching
' typed DataTable once and keep it in a private field. Every property then indexes the row with a
' DataColumn object from that table, casting with CType on read and passing the value to the row
' indexer on write. A read of a DBNull cell fails: StockName turns this into a
' StrongTypingException and has IsStockNameNull and SetStockNameNull beside it, while the other
' getters let the InvalidCastException through.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class dsCALSAVOCompliance
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _Limit_StockAttributeRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Reads and writes the qStockCode cell through the column object exposed by
            ''' table_Limit_StockAttribute. The getter has no DBNull guard, so a null cell surfaces
            ''' as an InvalidCastException from CType rather than as an empty string or Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.table_Limit_StockAttribute.qStockCodeColumn),String)
                End Get
                Set
                    ' Assigning through the row indexer lets the DataColumn convert and validate
                    ' the value. On a row already in a table, the new value becomes the current
                    ' version while the original is kept, so the change stays visible to
                    ' GetChanges and RejectChanges until AcceptChanges runs.
                    Me(Me.table_Limit_StockAttribute.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' LimitType is a plain String cell. Nothing in this row restricts which strings are
            ''' stored, so a misspelled limit type is accepted as readily as a valid one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LimitType() As String
                Get
                    Return CType(Me(Me.table_Limit_StockAttribute.LimitTypeColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_StockAttribute.LimitTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Attribute() As String
                Get
                    Return CType(Me(Me.table_Limit_StockAttribute.AttributeColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_StockAttribute.AttributeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CType to Date unboxes the stored DateTime. A DBNull cell throws
            ''' InvalidCastException, so a caller that expects missing dates has to test the
            ''' inherited DataRow.IsNull with the column before reading.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.table_Limit_StockAttribute.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.table_Limit_StockAttribute.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInBy and KeyInDate also appear on each of the next six row classes. Both are
            ''' ordinary read/write cells that the row never fills in on its own, so whoever adds or
            ''' edits a row sets them explicitly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.table_Limit_StockAttribute.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_StockAttribute.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class _Limit_StockAttribute_StockNameRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Set once in the constructor and used by every property of this row to reach the
            ''' typed DataColumn objects. Indexing by column object avoids a by-name search of the
            ''' Columns collection on each access.
            ''' </summary>
            Private table_Limit_StockAttribute_StockName As _Limit_StockAttribute_StockNameDataTable
            
            ''' <summary>
            ''' The constructor is Friend and takes a DataRowBuilder. DataRowBuilder instances come
            ''' only from a DataTable's own row-creation path, such as NewRow, so rows are obtained
            ''' from the table rather than constructed directly by outside code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor has to run first so that Me.Table is already set when it is
                ' cast on the next line.
                MyBase.New(rb)
                ' The cast succeeds only when the builder came from a
                ' _Limit_StockAttribute_StockNameDataTable. A row produced by any other table type
                ' throws InvalidCastException here, before any property can be used.
                Me.table_Limit_StockAttribute_StockName = CType(Me.Table,_Limit_StockAttribute_StockNameDataTable)
            End Sub
            
            ''' <summary>
            ''' This row carries the same qStockCode, LimitType, Attribute, KeyInDate and KeyInBy
            ''' cells as _Limit_StockAttributeRow, plus StockName. Only StockName has null handling
            ''' in this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.table_Limit_StockAttribute_StockName.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_StockAttribute_StockName.qStockCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LimitType() As String
                Get
                    Return CType(Me(Me.table_Limit_StockAttribute_StockName.LimitTypeColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_StockAttribute_StockName.LimitTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Attribute() As String
                Get
                    Return CType(Me(Me.table_Limit_StockAttribute_StockName.AttributeColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_StockAttribute_StockName.AttributeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This class has no IsKeyInDateNull helper. A KeyInDate cell holding DBNull therefore
            ''' throws a bare InvalidCastException on read, unlike StockName below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.table_Limit_StockAttribute_StockName.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.table_Limit_StockAttribute_StockName.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.table_Limit_StockAttribute_StockName.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_StockAttribute_StockName.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StockName is the only property in this class whose getter reports DBNull with a
            ''' descriptive exception. The setter accepts only a String, so clearing the cell to
            ''' null goes through SetStockNameNull rather than through this property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    ' Only InvalidCastException is caught, which is what CType raises for a DBNull
                    ' cell. Other failures pass through unchanged, such as
                    ' DeletedRowInaccessibleException when the row has been deleted.
                    Try 
                        Return CType(Me(Me.table_Limit_StockAttribute_StockName.StockNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The original InvalidCastException is kept as the inner exception, so the
                        ' conversion detail stays available to a debugger or log while the message
                        ' names the column and table.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table '_Limit_StockAttribute_StockName' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_Limit_StockAttribute_StockName.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Call this before reading StockName to avoid the exception path of the getter. It
            ''' returns True when the cell holds DBNull, as after SetStockNameNull or a load that
            ''' left the column empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockNameNull() As Boolean
                Return Me.IsNull(Me.table_Limit_StockAttribute_StockName.StockNameColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull rather than an empty string, so IsStockNameNull returns True
            ''' afterwards and a later StockName read throws. If the column disallows nulls, the
            ''' DataColumn rejects this write with NoNullAllowedException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockNameNull()
                Me(Me.table_Limit_StockAttribute_StockName.StockNameColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class _Limit_PriceLimitCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table reference for this row, set in the constructor. The price columns are
            ''' reached through it and read back as Double.
            ''' </summary>
            Private table_Limit_PriceLimitCalsavo As _Limit_PriceLimitCalsavoDataTable
            
            ''' <summary>
            ''' Like the other row constructors here, it builds the base DataRow from the builder
            ''' and then caches the typed table with a single cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.table_Limit_PriceLimitCalsavo = CType(Me.Table,_Limit_PriceLimitCalsavoDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.table_Limit_PriceLimitCalsavo.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_PriceLimitCalsavo.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MAX_Price and MIN_Price are independent cells, and the setters accept any Double. A
            ''' row can therefore hold MIN_Price 10.5 with MAX_Price 9.0, and any ordering between
            ''' the two is left to code using the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MAX_Price() As Double
                Get
                    Return CType(Me(Me.table_Limit_PriceLimitCalsavo.MAX_PriceColumn),Double)
                End Get
                Set
                    Me(Me.table_Limit_PriceLimitCalsavo.MAX_PriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' NaN and infinities pass through the setter unchanged. Because NaN compares False
            ''' with every number, a comparison such as price &gt; MIN_Price is never true against a
            ''' NaN limit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MIN_Price() As Double
                Get
                    Return CType(Me(Me.table_Limit_PriceLimitCalsavo.MIN_PriceColumn),Double)
                End Get
                Set
                    Me(Me.table_Limit_PriceLimitCalsavo.MIN_PriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This getter has no default of False. An unset cell holding DBNull throws
            ''' InvalidCastException instead, unless the table column supplies a DefaultValue when
            ''' rows are created.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ActiveFlag() As Boolean
                Get
                    Return CType(Me(Me.table_Limit_PriceLimitCalsavo.ActiveFlagColumn),Boolean)
                End Get
                Set
                    Me(Me.table_Limit_PriceLimitCalsavo.ActiveFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.table_Limit_PriceLimitCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.table_Limit_PriceLimitCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.table_Limit_PriceLimitCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_PriceLimitCalsavo.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class _Limit_TenorLimitCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Cached typed table for tenor limits. Unlike the stock and price rows, this row is
            ''' identified by fund code and product type rather than by stock code.
            ''' </summary>
            Private table_Limit_TenorLimitCalsavo As _Limit_TenorLimitCalsavoDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.table_Limit_TenorLimitCalsavo = CType(Me.Table,_Limit_TenorLimitCalsavoDataTable)
            End Sub
            
            ''' <summary>
            ''' qFundCode and qProductType are free strings here. Nothing in the row checks that
            ''' they match codes held in other tables of the DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.table_Limit_TenorLimitCalsavo.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_TenorLimitCalsavo.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.table_Limit_TenorLimitCalsavo.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_TenorLimitCalsavo.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Tenor is an Integer with no unit or range check in this row, so zero and negative
            ''' values are stored as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Tenor() As Integer
                Get
                    Return CType(Me(Me.table_Limit_TenorLimitCalsavo.TenorColumn),Integer)
                End Get
                Set
                    Me(Me.table_Limit_TenorLimitCalsavo.TenorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ActiveFlag reads the stored Boolean directly. A DBNull cell throws, so rows built in
            ''' code need the flag set before it is read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ActiveFlag() As Boolean
                Get
                    Return CType(Me(Me.table_Limit_TenorLimitCalsavo.ActiveFlagColumn),Boolean)
                End Get
                Set
                    Me(Me.table_Limit_TenorLimitCalsavo.ActiveFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.table_Limit_TenorLimitCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.table_Limit_TenorLimitCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.table_Limit_TenorLimitCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_TenorLimitCalsavo.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class _Limit_TransactionLimitCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table reference for transaction limits, set once in the constructor and shared
            ''' by all the properties of this row.
            ''' </summary>
            Private table_Limit_TransactionLimitCalsavo As _Limit_TransactionLimitCalsavoDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.table_Limit_TransactionLimitCalsavo = CType(Me.Table,_Limit_TransactionLimitCalsavoDataTable)
            End Sub
            
            ''' <summary>
            ''' qUserID is stored as text exactly as given. Matching against it is as case- and
            ''' space-sensitive as the comparison the caller uses.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qUserID() As String
                Get
                    Return CType(Me(Me.table_Limit_TransactionLimitCalsavo.qUserIDColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_TransactionLimitCalsavo.qUserIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ComplianceAssetClass() As String
                Get
                    Return CType(Me(Me.table_Limit_TransactionLimitCalsavo.ComplianceAssetClassColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_TransactionLimitCalsavo.ComplianceAssetClassColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The property is named Type, which also names System.Type. Code inside this class
            ''' that means the framework type has to qualify it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Type() As String
                Get
                    Return CType(Me(Me.table_Limit_TransactionLimitCalsavo.TypeColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_TransactionLimitCalsavo.TypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Threshold, TransactionLimit and AdditionalLimit are three independent Double cells,
            ''' and the row does not combine them. Any total, for example TransactionLimit 1,000,000
            ''' plus AdditionalLimit 250,000 giving 1,250,000, is worked out by code using the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Threshold() As Double
                Get
                    Return CType(Me(Me.table_Limit_TransactionLimitCalsavo.ThresholdColumn),Double)
                End Get
                Set
                    Me(Me.table_Limit_TransactionLimitCalsavo.ThresholdColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TransactionLimit() As Double
                Get
                    Return CType(Me(Me.table_Limit_TransactionLimitCalsavo.TransactionLimitColumn),Double)
                End Get
                Set
                    Me(Me.table_Limit_TransactionLimitCalsavo.TransactionLimitColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AdditionalLimit() As Double
                Get
                    Return CType(Me(Me.table_Limit_TransactionLimitCalsavo.AdditionalLimitColumn),Double)
                End Get
                Set
                    Me(Me.table_Limit_TransactionLimitCalsavo.AdditionalLimitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CType from Object follows Visual Basic conversion rules rather than a strict unbox.
            ''' A stored Int16 or Int64 within range still reads back, but a value beyond Integer
            ''' range, such as 3000000000, throws OverflowException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckLevel() As Integer
                Get
                    Return CType(Me(Me.table_Limit_TransactionLimitCalsavo.CheckLevelColumn),Integer)
                End Get
                Set
                    Me(Me.table_Limit_TransactionLimitCalsavo.CheckLevelColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ActiveFlag() As Boolean
                Get
                    Return CType(Me(Me.table_Limit_TransactionLimitCalsavo.ActiveFlagColumn),Boolean)
                End Get
                Set
                    Me(Me.table_Limit_TransactionLimitCalsavo.ActiveFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same audit-style pair as on the other limit rows. The getter throws on DBNull, so
            ''' rows added in code should set KeyInDate before anything reads it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.table_Limit_TransactionLimitCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.table_Limit_TransactionLimitCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.table_Limit_TransactionLimitCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_TransactionLimitCalsavo.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDORDAVIOThresholdTierCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' aaDORDAVIOThresholdTierCalsavoRow stores Amount as Decimal, while the limit columns in the
            ''' other rows are Double. Decimal keeps base-ten values exact: 0.1D + 0.2D equals 0.3D,
            ''' whereas the same sum in Double is 0.30000000000000004.
            ''' </summary>
            Private tableaaDORDAVIOThresholdTierCalsavo As aaDORDAVIOThresholdTierCalsavoDataTable
            
            ''' <summary>
            ''' The cast stores the typed table in tableaaDORDAVIOThresholdTierCalsavo, which,
            ''' unlike the other row fields, has no underscore after the table prefix.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableaaDORDAVIOThresholdTierCalsavo = CType(Me.Table,aaDORDAVIOThresholdTierCalsavoDataTable)
            End Sub
            
            ''' <summary>
            ''' qTierID is a String, so sorting or comparing it is textual rather than numeric.
            ''' Sorted as text, "10" comes before "9".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTierID() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOThresholdTierCalsavo.qTierIDColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOThresholdTierCalsavo.qTierIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The Decimal read fails on DBNull like the other getters. Decimal trades range for
            ''' exactness: it holds about ±7.9e28, far less than a Double, so very large amounts
            ''' overflow where a Double would not.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Amount() As Decimal
                Get
                    Return CType(Me(Me.tableaaDORDAVIOThresholdTierCalsavo.AmountColumn),Decimal)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOThresholdTierCalsavo.AmountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TriggerFlag and ActiveFlag are separate Booleans. This class reads each as stored
            ''' and does not make either depend on the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TriggerFlag() As Boolean
                Get
                    Return CType(Me(Me.tableaaDORDAVIOThresholdTierCalsavo.TriggerFlagColumn),Boolean)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOThresholdTierCalsavo.TriggerFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ActiveFlag() As Boolean
                Get
                    Return CType(Me(Me.tableaaDORDAVIOThresholdTierCalsavo.ActiveFlagColumn),Boolean)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOThresholdTierCalsavo.ActiveFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tableaaDORDAVIOThresholdTierCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOThresholdTierCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOThresholdTierCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOThresholdTierCalsavo.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class _Limit_ApprovalLimitCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Like _Limit_TransactionLimitCalsavoRow, this row carries qUserID and
            ''' ComplianceAssetClass, and it adds qCompanyID with a single Double ApprovalLimit. The
            ''' two row types are not linked in this class.
            ''' </summary>
            Private table_Limit_ApprovalLimitCalsavo As _Limit_ApprovalLimitCalsavoDataTable
            
            ''' <summary>
            ''' Casts the row's Table to _Limit_ApprovalLimitCalsavoDataTable and keeps it. The cast
            ''' throws InvalidCastException if the builder belongs to a different table type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.table_Limit_ApprovalLimitCalsavo = CType(Me.Table,_Limit_ApprovalLimitCalsavoDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qUserID() As String
                Get
                    Return CType(Me(Me.table_Limit_ApprovalLimitCalsavo.qUserIDColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_ApprovalLimitCalsavo.qUserIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ComplianceAssetClass() As String
                Get
                    Return CType(Me(Me.table_Limit_ApprovalLimitCalsavo.ComplianceAssetClassColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_ApprovalLimitCalsavo.ComplianceAssetClassColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qCompanyID has no counterpart on the transaction-limit row. Approval limits can
            ''' therefore differ per company for the same user and asset class, while transaction
            ''' limits cannot be split that way in this DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCompanyID() As String
                Get
                    Return CType(Me(Me.table_Limit_ApprovalLimitCalsavo.qCompanyIDColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_ApprovalLimitCalsavo.qCompanyIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ApprovalLimit is a Double with no sign or range check. A value of 0 or a negative
            ''' number is stored exactly as assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ApprovalLimit() As Double
                Get
                    Return CType(Me(Me.table_Limit_ApprovalLimitCalsavo.ApprovalLimitColumn),Double)
                End Get
                Set
                    Me(Me.table_Limit_ApprovalLimitCalsavo.ApprovalLimitColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ActiveFlag() As Boolean
                Get
                    Return CType(Me(Me.table_Limit_ApprovalLimitCalsavo.ActiveFlagColumn),Boolean)
                End Get
                Set
                    Me(Me.table_Limit_ApprovalLimitCalsavo.ActiveFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.table_Limit_ApprovalLimitCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.table_Limit_ApprovalLimitCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.table_Limit_ApprovalLimitCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_ApprovalLimitCalsavo.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        Partial Public Class _Limit_FundGrpLimitTypeRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Caches the typed fund-group table for the properties below. As with the other rows,
            ''' the cast fails with InvalidCastException for a builder from any other table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.table_Limit_FundGrpLimitType = CType(Me.Table,_Limit_FundGrpLimitTypeDataTable)
            End Sub
            
            ''' <summary>
            ''' This row is keyed by fund-group code, whereas the tenor row uses an individual fund
            ''' code. The two code columns are separate cells, and nothing here maps one to the
            ''' other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundGrpCode() As String
                Get
                    Return CType(Me(Me.table_Limit_FundGrpLimitType.qFundGrpCodeColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_FundGrpLimitType.qFundGrpCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LimitType() As String
                Get
                    Return CType(Me(Me.table_Limit_FundGrpLimitType.LimitTypeColumn),String)
                End Get
                Set
                    Me(Me.table_Limit_FundGrpLimitType.LimitTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Limit_MAX and Limit_MIN put the bound after the name, the reverse of MAX_Price and
            ''' MIN_Price on the price row. Name-based column access has to use each table's own
            ''' spelling.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Limit_MAX() As Double
                Get
                    Return CType(Me(Me.table_Limit_FundGrpLimitType.Limit_MAXColumn),Double)
                End Get
                Set
                    Me(Me.table_Limit_FundGrpLimitType.Limit_MAXColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The setter stores any Double, so Limit_MIN may exceed Limit_MAX. For example, 0.4
            ''' against 0.3 is accepted without error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Limit_MIN() As Double
                Get
                    Return CType(Me(Me.table_Limit_FundGrpLimitType.Limit_MINColumn),Double)
                End Get
                Set
                    Me(Me.table_Limit_FundGrpLimitType.Limit_MINColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ThresHold() As Double
                Get
                    ' The column is named ThresHold, with a capital H, which differs from
                    ' Threshold in _Limit_TransactionLimitCalsavoRow. Code that looks columns up by
                    ' name has to use the spelling of this table.
                    Return CType(Me(Me.table_Limit_FundGrpLimitType.ThresHoldColumn),Double)
                End Get
                Set
                    ' The setter writes through the same ThresHoldColumn object that the getter
                    ' reads. Assignments through this property therefore cannot miss the column,
                    ' whatever spelling other tables use.
                    Me(Me.table_Limit_FundGrpLimitType.ThresHoldColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
