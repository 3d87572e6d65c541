' Holds part of a typed DataSet: the closing members of one typed table, then the opening members
' of a second typed table for trade records. The first table turns the base DataTable row
' notifications into its own typed events. It also builds the XML schema type that serialization
' asks for, and registers the dataset's schema in the caller's schema set only when no matching
' copy is already there. The second table keeps one DataColumn field per column and exposes each
' through a read-only property. It also gives typed indexing, counting, adding and change events
' over the same Rows collection. With Option Strict Off, implicit narrowing conversions compile
' here without an explicit CType.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_GarleNo
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class FoDORDAVIOUploadMapCalsavoDataTable
        Inherits TypedTableBase(Of FoDORDAVIOUploadMapCalsavoRow)
        
        ''' <summary>
        ''' Debuggers step over members marked DebuggerNonUserCode, so breakpoints inside these
        ''' overrides are skipped during stepping. Each override lets the base class do its own work
        ''' first and then re-raises the notification as a typed event carrying the same Action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base call comes first so the untyped RowChanging event of DataTable fires before
            ' the typed one; a handler that throws there stops the change before typed listeners
            ' see it.
            MyBase.OnRowChanging(e)
            ' The cast relies on every row in this table being a FoDORDAVIOUploadMapCalsavoRow; any other
            ' row type throws InvalidCastException.
            RaiseEvent FoDORDAVIOUploadMapCalsavoRowChanging(Me, New FoDORDAVIOUploadMapCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadMapCalsavoRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The row passed here has already been deleted, so handlers of the typed Deleted event
            ' should not read its current values.
            MyBase.OnRowDeleted(e)
            RaiseEvent FoDORDAVIOUploadMapCalsavoRowDeleted(Me, New FoDORDAVIOUploadMapCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadMapCalsavoRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Deleting fires while the row still holds its values, so this is the point where
            ' typed listeners can still inspect the row or veto the delete by throwing.
            MyBase.OnRowDeleting(e)
            RaiseEvent FoDORDAVIOUploadMapCalsavoRowDeleting(Me, New FoDORDAVIOUploadMapCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadMapCalsavoRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFoDORDAVIOUploadMapCalsavoRow(ByVal row As FoDORDAVIOUploadMapCalsavoRow)
            ' Rows.Remove detaches the row outright instead of marking it Deleted, so no deletion
            ' is left behind for a data adapter to send back to a database.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the complex type that stands for this table in an XML schema. The type is a
        ''' sequence of any number of lax XML Schema elements, followed by exactly one lax diffgram
        ''' element, with two fixed attributes naming the dataset namespace and the table type. As a
        ''' side effect it puts the dataset's schema into the set, unless a copy that compares equal
        ''' byte by byte is already present.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A new dataset is built on each call, only to read its Namespace and its serializable
            ' schema, so the call costs a full dataset construction.
            Dim ds As DsProGenFo = New DsProGenFo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue is how this schema object model
            ' expresses an optional, unbounded element.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs keeps its default of 1 here, so exactly one diffgram element is required
            ' after the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixing the attribute to the dataset's namespace ties the emitted type to this
            ' dataset, so readers can tell which dataset the table belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FoDORDAVIOUploadMapCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The comparison below is needed only when the set already has schemas under the same
            ' target namespace; otherwise the schema is added directly.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Two in-memory buffers hold serialized schemas: s1 keeps this dataset's schema
                ' and s2 is reused for each candidate already in the set.
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Each schema registered under the target namespace is a candidate, and the
                    ' first one that matches ends the search.
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write stops bytes from an earlier, longer
                        ' candidate from staying behind and corrupting the length check.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is checked first, so candidates of a different size are
                        ' passed over without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            ' Both positions are reset, because writing left them at the end of
                            ' each stream.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Paired bytes are read while they agree, and reaching the end of s1
                            ' counts as a match. For example, two 3-byte streams with the same
                            ' bytes move from position 0 to 3, the loop exits with Position equal
                            ' to Length, and the type is returned.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Returning here leaves the set unchanged, so the same schema is not
                            ' registered twice under one namespace.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both buffers on every exit path, including the
                    ' early return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched, so the dataset's
            ' schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FoIntBloombergAIMTrnDataTable
        Inherits TypedTableBase(Of FoIntBloombergAIMTrnRow)
        
        ''' <summary>
        ''' Column references are kept in fields, so the typed properties and row accessors reach a
        ''' column directly instead of looking it up by name.
        ''' </summary>
        Private columnqBatchID As DataColumn
        
        Private columnTradeFeed_ID As DataColumn
        
        Private columnTransactionNumber As DataColumn
        
        Private columnSecurityProductKey As DataColumn
        
        Private columnAsOfTradeDate As DataColumn
        
        Private columnRecordType As DataColumn
        
        Private columnTraderAccountName As DataColumn
        
        Private columnSecurityIdentifier As DataColumn
        
        Private columnBuySellCoverShortFlag As DataColumn
        
        Private columnTradeDate As DataColumn
        
        Private columnSettlementDate As DataColumn
        
        Private columnPrice As DataColumn
        
        Private columnYield As DataColumn
        
        Private columnTradeAmount As DataColumn
        
        Private columnCustomerAccountCounterParty As DataColumn
        
        Private columnSettlementAmount As DataColumn
        
        Private columnAccruedInterestRepoInterest As DataColumn
        
        Private columnSettlementCurrencyRate As DataColumn
        
        Private columnSeriesExchangeCode As DataColumn
        
        Private columnTicker As DataColumn
        
        Private columnCouponStrikePrice As DataColumn
        
        Private columnSettlementCurrencyISOCode As DataColumn
        
        Private columnMaturityDateExpirationDate As DataColumn
        
        Private columnDaysToMaturity As DataColumn
        
        Private columnPrincipalLoanAmount As DataColumn
        
        Private columnTransactionCosts_Id As DataColumn
        
        Private columnType As DataColumn
        
        Private columnMasterTicketNumber As DataColumn
        
        Private columnTransactionType As DataColumn
        
        Private columnRemark As DataColumn
        
        Private columnUploadTime As DataColumn
        
        Private columnSalespersonLogin As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        ''' <summary>
        ''' The table name is set before initialization so columns added during InitClass belong to
        ''' a table that already has its final name. BeginInit and EndInit bracket that setup, so
        ''' DataTable defers its initialization work until EndInit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoIntBloombergAIMTrn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing untyped table; its columns and rows are not
        ''' copied here. The table must belong to a DataSet, since table.DataSet is read without a
        ''' null check and a detached table fails with NullReferenceException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where they differ from the
            ' owning dataset, so unchanged values keep following the dataset instead of being
            ' pinned on this table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so two CultureInfo objects for the same
            ' culture count as equal and the locale is not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without condition, because they are not
            ' inherited from the dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Serialization constructor: the base restores the table from the serialized data, and
        ''' InitVars runs only afterwards, so it works against the restored columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns its field as it stands, so it yields Nothing until that
        ''' field has been assigned. Callers use these properties to build expressions, sorts or
        ''' constraints on a column without spelling its name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBatchIDColumn() As DataColumn
            Get
                Return Me.columnqBatchID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeFeed_IDColumn() As DataColumn
            Get
                Return Me.columnTradeFeed_ID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TransactionNumberColumn() As DataColumn
            Get
                Return Me.columnTransactionNumber
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecurityProductKeyColumn() As DataColumn
            Get
                Return Me.columnSecurityProductKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AsOfTradeDateColumn() As DataColumn
            Get
                Return Me.columnAsOfTradeDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecordTypeColumn() As DataColumn
            Get
                Return Me.columnRecordType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TraderAccountNameColumn() As DataColumn
            Get
                Return Me.columnTraderAccountName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecurityIdentifierColumn() As DataColumn
            Get
                Return Me.columnSecurityIdentifier
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BuySellCoverShortFlagColumn() As DataColumn
            Get
                Return Me.columnBuySellCoverShortFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettlementDateColumn() As DataColumn
            Get
                Return Me.columnSettlementDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceColumn() As DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property YieldColumn() As DataColumn
            Get
                Return Me.columnYield
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeAmountColumn() As DataColumn
            Get
                Return Me.columnTradeAmount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustomerAccountCounterPartyColumn() As DataColumn
            Get
                Return Me.columnCustomerAccountCounterParty
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettlementAmountColumn() As DataColumn
            Get
                Return Me.columnSettlementAmount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccruedInterestRepoInterestColumn() As DataColumn
            Get
                Return Me.columnAccruedInterestRepoInterest
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettlementCurrencyRateColumn() As DataColumn
            Get
                Return Me.columnSettlementCurrencyRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SeriesExchangeCodeColumn() As DataColumn
            Get
                Return Me.columnSeriesExchangeCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TickerColumn() As DataColumn
            Get
                Return Me.columnTicker
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CouponStrikePriceColumn() As DataColumn
            Get
                Return Me.columnCouponStrikePrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettlementCurrencyISOCodeColumn() As DataColumn
            Get
                Return Me.columnSettlementCurrencyISOCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateExpirationDateColumn() As DataColumn
            Get
                Return Me.columnMaturityDateExpirationDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DaysToMaturityColumn() As DataColumn
            Get
                Return Me.columnDaysToMaturity
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrincipalLoanAmountColumn() As DataColumn
            Get
                Return Me.columnPrincipalLoanAmount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TransactionCosts_IdColumn() As DataColumn
            Get
                Return Me.columnTransactionCosts_Id
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TypeColumn() As DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MasterTicketNumberColumn() As DataColumn
            Get
                Return Me.columnMasterTicketNumber
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TransactionTypeColumn() As DataColumn
            Get
                Return Me.columnTransactionType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarkColumn() As DataColumn
            Get
                Return Me.columnRemark
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UploadTimeColumn() As DataColumn
            Get
                Return Me.columnUploadTime
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SalespersonLoginColumn() As DataColumn
            Get
                Return Me.columnSalespersonLogin
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides Count from design-time property grids; the value always equals
        ''' Rows.Count, deleted-but-not-accepted rows included.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default property, so table(i) gives the typed row at position i. An index outside 0 to
        ''' Count - 1 fails inside Rows, and a row of another type fails the CType cast.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoIntBloombergAIMTrnRow
            Get
                Return CType(Me.Rows(index),FoIntBloombergAIMTrnRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events mirror the Changing, Changed, Deleting and Deleted stages of
        ''' DataTable. Their handlers receive the row already typed as FoIntBloombergAIMTrnRow,
        ''' together with the action that triggered the event.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoIntBloombergAIMTrnRowChanging As FoIntBloombergAIMTrnRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoIntBloombergAIMTrnRowChanged As FoIntBloombergAIMTrnRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoIntBloombergAIMTrnRowDeleting As FoIntBloombergAIMTrnRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoIntBloombergAIMTrnRowDeleted As FoIntBloombergAIMTrnRowChangeEventHandler
        
        ''' <summary>
        ''' Rows.Add requires a row created for this table's schema and rejects a row that already
        ''' belongs to a table. Adding a row raises the change events above for an Add action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddFoIntBloombergAIMTrnRow(ByVal row As FoIntBloombergAIMTrnRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace
