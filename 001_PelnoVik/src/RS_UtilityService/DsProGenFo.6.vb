' Extends the DsProGenFo dataset with two of its nested typed tables. The first,
' FoDORDAVIOUploadMapCalsavoDataTable, re-raises the base table's row change and delete
' notifications as typed events. It also supplies the XML schema type used when the table is
' serialized on its own. The second, FoIntBloombergAIMTrnDataTable, keeps one DataColumn field per
' column and exposes each through a read-only property, with a typed indexer, typed row events and
' an add method. Its public constructor names the table and then calls InitClass between BeginInit
' and EndInit, while its deserialization constructor calls InitVars after the base table has been
' restored.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_UtilityService
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class FoDORDAVIOUploadMapCalsavoDataTable
            Inherits TypedTableBase(Of FoDORDAVIOUploadMapCalsavoRow)
            
            ''' <summary>
            ''' The base handler runs first, so handlers on the untyped RowChanged event see the
            ''' change before the typed event fires. The typed event is raised only when a handler
            ''' is attached. The cast assumes every row in this table is a FoDORDAVIOUploadMapCalsavoRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The test reads the implicit backing field VB creates for the event (event name
                ' plus "Event"), so no event-args object is built when nothing is subscribed;
                ' RaiseEvent alone would already skip a missing delegate.
                If (Not (Me.FoDORDAVIOUploadMapCalsavoRowChangedEvent) Is Nothing) Then
                    ' A new FoDORDAVIOUploadMapCalsavoRowChangeEvent is allocated per
                    ' notification, pairing the typed row with the untyped action (Add, Change,
                    ' Commit, Rollback and so on) so typed handlers can branch on it.
                    RaiseEvent FoDORDAVIOUploadMapCalsavoRowChanged(Me, New FoDORDAVIOUploadMapCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadMapCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Mirrors OnRowChanged for the before-change notification: the base RowChanging
            ''' handlers run first, then the typed event if one is attached. An exception thrown by
            ''' a handler here propagates out of the edit and stops the change from being applied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' The backing-field check skips building the event arguments when no typed handler
                ' exists.
                If (Not (Me.FoDORDAVIOUploadMapCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOUploadMapCalsavoRowChanging(Me, New FoDORDAVIOUploadMapCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadMapCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row has been marked deleted; the base RowDeleted event fires first,
            ''' then the typed event, with the same unchecked cast of e.Row to the typed row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The row passed to handlers is already in the Deleted state, so its
                ' current-version values can no longer be read through it.
                If (Not (Me.FoDORDAVIOUploadMapCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOUploadMapCalsavoRowDeleted(Me, New FoDORDAVIOUploadMapCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadMapCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Before-delete hook: untyped RowDeleting handlers run first, then the typed event; an
            ''' exception from either handler propagates to the caller of Delete and the row is not
            ''' marked deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoDORDAVIOUploadMapCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOUploadMapCalsavoRowDeleting(Me, New FoDORDAVIOUploadMapCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadMapCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Takes the row out of the Rows collection rather than marking it deleted, so no
            ''' pending delete remains for a later data adapter update to send.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoDORDAVIOUploadMapCalsavoRow(ByVal row As FoDORDAVIOUploadMapCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML Schema complex type describing this table for XmlSerializer and makes
            ''' sure the set xs contains the dataset's own schema exactly once. The returned type
            ''' declares a lax wildcard sequence and two fixed attributes naming the dataset
            ''' namespace and the table type, so serializers accept the inline schema and diffgram
            ''' that carry the actual data.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' First wildcard: any number of elements (zero up to Decimal.MaxValue, meaning
                ' unbounded) from the XML Schema namespace, so an inline schema may appear; Lax
                ' validates them only where a definition is known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' Second wildcard: at least one element from the DataSet diffgram namespace, which
                ' is where the row data travels; MaxOccurs keeps its default.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                ' A fixed attribute value means any instance document must carry exactly the
                ' dataset's Namespace here.
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                ' The table type name is fixed as a literal, so renaming this class would not
                ' update it on its own.
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoDORDAVIOUploadMapCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema's TargetNamespace is the key used both to look for existing
                ' schemas in xs and to add the new one.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas under this namespace, each is serialized and
                ' compared byte for byte with this dataset's schema, so an identical schema is not
                ' added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 is written once and reused across candidates; s2 is refilled for
                        ' each.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps a longer earlier candidate
                            ' from leaving stale trailing bytes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length are skipped at once without reading any
                            ' bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per step, and stops at the end
                                ' of s1 or at the first step whose bytes differ; the body is empty
                                ' because ReadByte advances both positions.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to the end, the schema is treated as
                                ' already present and the type is returned without touching xs;
                                ' the Finally block still closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early Return and on any exception from Write, so both memory
                        ' streams are closed on every path.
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
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FoIntBloombergAIMTrnDataTable
            Inherits TypedTableBase(Of FoIntBloombergAIMTrnRow)
            
            ''' <summary>
            ''' One field per column of the FoIntBloombergAIMTrn table, each held so the column
            ''' properties below and row accessors can reach the column without a name lookup. The
            ''' fields are only read in the code here, so each property returns whatever was last
            ''' stored.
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
            ''' Creates an empty standalone table. TableName is set before initialization, and
            ''' InitClass runs inside BeginInit/EndInit so the table's setup is applied as one
            ''' initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "FoIntBloombergAIMTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without copying columns or rows.
            ''' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ''' source's dataset, so matching values stay inherited from whichever dataset this
            ''' table later joins. Prefix and MinimumCapacity are always copied. The source must
            ''' belong to a dataset, because table.DataSet is dereferenced with no Nothing check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, so two CultureInfo objects for the
                ' same culture count as equal and no override is set.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization path: the base constructor restores the table from info, then
            ''' InitVars runs. InitClass is not called here as it is in the public constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns its stored field directly. Callers use these, for
            ''' example with Select or Compute, or a row's IsNull, to refer to a column without a
            ''' string name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBatchIDColumn() As DataColumn
                Get
                    Return Me.columnqBatchID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeFeed_IDColumn() As DataColumn
                Get
                    Return Me.columnTradeFeed_ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TransactionNumberColumn() As DataColumn
                Get
                    Return Me.columnTransactionNumber
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecurityProductKeyColumn() As DataColumn
                Get
                    Return Me.columnSecurityProductKey
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AsOfTradeDateColumn() As DataColumn
                Get
                    Return Me.columnAsOfTradeDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RecordTypeColumn() As DataColumn
                Get
                    Return Me.columnRecordType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TraderAccountNameColumn() As DataColumn
                Get
                    Return Me.columnTraderAccountName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecurityIdentifierColumn() As DataColumn
                Get
                    Return Me.columnSecurityIdentifier
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuySellCoverShortFlagColumn() As DataColumn
                Get
                    Return Me.columnBuySellCoverShortFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettlementDateColumn() As DataColumn
                Get
                    Return Me.columnSettlementDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceColumn() As DataColumn
                Get
                    Return Me.columnPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property YieldColumn() As DataColumn
                Get
                    Return Me.columnYield
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeAmountColumn() As DataColumn
                Get
                    Return Me.columnTradeAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustomerAccountCounterPartyColumn() As DataColumn
                Get
                    Return Me.columnCustomerAccountCounterParty
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettlementAmountColumn() As DataColumn
                Get
                    Return Me.columnSettlementAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestRepoInterestColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterestRepoInterest
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettlementCurrencyRateColumn() As DataColumn
                Get
                    Return Me.columnSettlementCurrencyRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SeriesExchangeCodeColumn() As DataColumn
                Get
                    Return Me.columnSeriesExchangeCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TickerColumn() As DataColumn
                Get
                    Return Me.columnTicker
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CouponStrikePriceColumn() As DataColumn
                Get
                    Return Me.columnCouponStrikePrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettlementCurrencyISOCodeColumn() As DataColumn
                Get
                    Return Me.columnSettlementCurrencyISOCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateExpirationDateColumn() As DataColumn
                Get
                    Return Me.columnMaturityDateExpirationDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DaysToMaturityColumn() As DataColumn
                Get
                    Return Me.columnDaysToMaturity
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PrincipalLoanAmountColumn() As DataColumn
                Get
                    Return Me.columnPrincipalLoanAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TransactionCosts_IdColumn() As DataColumn
                Get
                    Return Me.columnTransactionCosts_Id
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TypeColumn() As DataColumn
                Get
                    Return Me.columnType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MasterTicketNumberColumn() As DataColumn
                Get
                    Return Me.columnMasterTicketNumber
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TransactionTypeColumn() As DataColumn
                Get
                    Return Me.columnTransactionType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarkColumn() As DataColumn
                Get
                    Return Me.columnRemark
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadTimeColumn() As DataColumn
                Get
                    Return Me.columnUploadTime
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SalespersonLoginColumn() As DataColumn
                Get
                    Return Me.columnSalespersonLogin
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted that are still waiting for
            ''' AcceptChanges; Browsable(false) hides it from designer property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' The count can be greater than the number of rows a DataView shows with its
                    ' default row-state filter.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Zero-based typed access to Rows; an index outside 0 to Count minus 1 fails inside
            ''' Rows(index), and the cast assumes every stored row is a FoIntBloombergAIMTrnRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoIntBloombergAIMTrnRow
                Get
                    Return CType(Me.Rows(index),FoIntBloombergAIMTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Declaring each event creates an implicit backing field named after it with an
            ''' "Event" suffix. This is the same pattern the FoDORDAVIOUploadMapCalsavo overrides
            ''' test for Nothing before raising.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoIntBloombergAIMTrnRowChanging As FoIntBloombergAIMTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoIntBloombergAIMTrnRowChanged As FoIntBloombergAIMTrnRowChangeEventHandler
            
            ''' <summary>
            ''' The Deleting and Deleted pair mirrors Changing and Changed: one fires before the row
            ''' is marked deleted, the other after.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoIntBloombergAIMTrnRowDeleting As FoIntBloombergAIMTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoIntBloombergAIMTrnRowDeleted As FoIntBloombergAIMTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built for this table to Rows. It is typically obtained from this table's
            ''' NewRow, since a row created by another table or already attached is refused by
            ''' Rows.Add. Adding raises RowChanging and RowChanged with the Add action, and a
            ''' constraint violation throws, leaving the row out.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub AddFoIntBloombergAIMTrnRow(ByVal row As FoIntBloombergAIMTrnRow)
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
