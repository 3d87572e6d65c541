' Defines two strongly typed ADO.NET tables nested in the DsProUTFFo DataSet.
' aaUTFRSPOrderHstDataTable builds its column schema in InitClass, creates its own typed rows,
' forwards the base row events as typed events, and publishes an XML schema for serializers.
' FoUTFPositionTrnDataTable can be built three ways: fresh with its schema, as a copy of another
' table's settings, or from serialized state. It exposes each of its columns as a typed property
' so callers avoid string lookups. Within each table the column fields are shared state: they are
' set once during setup and then read by the accessors and row code.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class aaUTFRSPOrderHstDataTable
            Inherits TypedTableBase(Of aaUTFRSPOrderHstRow)
            
            ''' <summary>
            ''' Builds the whole schema of the order history table: sixteen columns, a primary key
            ''' on RSPID, and the null and length rules. Columns are added in a fixed order, so
            ''' their ordinal positions follow this sequence. Anything that reads rows by index or
            ''' maps a database result by position depends on it. Reordering these pairs shifts
            ''' every later ordinal.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column uses MappingType.Element, so it is written as a child element rather
                ' than an attribute when the DataSet is saved to XML. The Nothing argument means
                ' the column has no computed expression.
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnCapTrnID = New DataColumn("CapTrnID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCapTrnID)
                Me.columnUTFTrnID = New DataColumn("UTFTrnID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUTFTrnID)
                Me.columnqFundPortfolioCode = New DataColumn("qFundPortfolioCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundPortfolioCode)
                Me.columnqUTFStockCode = New DataColumn("qUTFStockCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFStockCode)
                Me.columnRSPID = New DataColumn("RSPID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRSPID)
                Me.columnIMNo = New DataColumn("IMNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIMNo)
                ' RegPayAmt is the only Decimal column. HistoryDate, RSPDate and KeyInDate are the
                ' only DateTime columns, and every other column holds strings.
                Me.columnRegPayAmt = New DataColumn("RegPayAmt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRegPayAmt)
                Me.columnPayCurr = New DataColumn("PayCurr", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayCurr)
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnSwiftCode = New DataColumn("SwiftCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwiftCode)
                Me.columnRSPDate = New DataColumn("RSPDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRSPDate)
                Me.columnStatus = New DataColumn("Status", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnRemarks = New DataColumn("Remarks", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The True argument makes this unique constraint the table's primary key on RSPID.
                ' Adding two rows with the same RSPID therefore throws a ConstraintException, and
                ' Rows.Find can look up a row by RSPID.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnRSPID}, true))
                ' Every column in this table is marked non-nullable, and none is given a default
                ' value. A new row must have every field set before it is added to the table, or
                ' the add throws NoNullAllowedException.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnCapTrnID.AllowDBNull = false
                ' For string columns, MaxLength is checked when a value is assigned. A
                ' 20-character CapTrnID is rejected with an ArgumentException because the limit is
                ' 19. A 19-character value is accepted.
                Me.columnCapTrnID.MaxLength = 19
                Me.columnUTFTrnID.AllowDBNull = false
                Me.columnUTFTrnID.MaxLength = 19
                Me.columnqFundPortfolioCode.AllowDBNull = false
                Me.columnqFundPortfolioCode.MaxLength = 15
                Me.columnqUTFStockCode.AllowDBNull = false
                Me.columnqUTFStockCode.MaxLength = 50
                Me.columnRSPID.AllowDBNull = false
                ' This repeats the uniqueness that the primary key constraint on RSPID already
                ' enforces. It leaves the column flagged as unique whichever of the two settings a
                ' reader checks.
                Me.columnRSPID.Unique = true
                Me.columnRSPID.MaxLength = 50
                Me.columnIMNo.AllowDBNull = false
                Me.columnIMNo.MaxLength = 50
                Me.columnRegPayAmt.AllowDBNull = false
                Me.columnPayCurr.AllowDBNull = false
                ' PayCurr accepts at most three characters. A longer value fails on assignment,
                ' before the row is validated against the database.
                Me.columnPayCurr.MaxLength = 3
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnSwiftCode.AllowDBNull = false
                Me.columnSwiftCode.MaxLength = 50
                Me.columnRSPDate.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                Me.columnStatus.MaxLength = 100
                Me.columnRemarks.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so in practice Remarks has no length limit
                ' within the table. It is still required and cannot be null.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that already has this table's columns. It is not in Rows
            ''' until the caller passes it to Rows.Add, and it must have all required fields set
            ''' first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaUTFRSPOrderHstRow() As aaUTFRSPOrderHstRow
                ' NewRow calls the NewRowFromBuilder override below, so the object it returns is
                ' always an aaUTFRSPOrderHstRow and this cast succeeds.
                Return CType(Me.NewRow,aaUTFRSPOrderHstRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this hook whenever it needs a row object, including for
            ''' NewRow and when loading data. Every row held by this table is therefore of the typed
            ''' class, which the event handlers below rely on when they cast.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New aaUTFRSPOrderHstRow(builder)
            End Function
            
            ''' <summary>
            ''' The base table uses this to learn the concrete row class, for example when it
            ''' allocates arrays of rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaUTFRSPOrderHstRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first so that handlers attached to the plain DataTable.RowChanged
            ''' event run before the typed event. The typed event and its argument object are
            ''' created only when something is subscribed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' In Visual Basic, an event named X has a hidden backing field named XEvent.
                ' Testing that field for Nothing is how this code checks for subscribers without
                ' raising an empty event.
                If (Not (Me.aaUTFRSPOrderHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaUTFRSPOrderHstRowChanged(Me, New aaUTFRSPOrderHstRowChangeEvent(CType(e.Row,aaUTFRSPOrderHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed to the row. Handlers of the typed Changing event
            ''' see the proposed action, and an exception thrown from one aborts the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaUTFRSPOrderHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaUTFRSPOrderHstRowChanging(Me, New aaUTFRSPOrderHstRowChangeEvent(CType(e.Row,aaUTFRSPOrderHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row has been marked deleted. The row object is still reachable, but
            ''' reading its current values throws DeletedRowInaccessibleException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaUTFRSPOrderHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaUTFRSPOrderHstRowDeleted(Me, New aaUTFRSPOrderHstRowChangeEvent(CType(e.Row,aaUTFRSPOrderHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, while the row's values can still be read. This makes it the
            ''' place to inspect a row that is about to go.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaUTFRSPOrderHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaUTFRSPOrderHstRowDeleting(Me, New aaUTFRSPOrderHstRowChangeEvent(CType(e.Row,aaUTFRSPOrderHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection immediately instead of marking it
            ''' Deleted. A data adapter update afterwards will therefore send no delete for it,
            ''' unlike calling row.Delete.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaUTFRSPOrderHstRow(ByVal row As aaUTFRSPOrderHstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes the table to XML serializers through the XmlSchemaProvider mechanism. It
            ''' returns a complex type that accepts schema elements and a diffgram, and it makes
            ''' sure the containing DataSet's schema is present in xs exactly once.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProUTFFo = New DsProUTFFo()
                ' The first wildcard allows any number of elements from the XML Schema namespace,
                ' including none. This is where an inline schema can appear.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' the format DataSet uses to carry row data and row states. Lax processing
                ' validates it only when a matching schema is known.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes record the DataSet namespace and the table class name. A reader
                ' can then rebuild the correct typed table from the XML.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaUTFRSPOrderHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet's own schema is needed so that its target namespace can be compared
                ' with the schemas already registered in xs.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Several typed tables of the same DataSet may call this against the same schema
                ' set. The comparison below stops the same schema from being added twice, while a
                ' different schema that shares the namespace is still added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both schemas are written to memory streams so they can be compared byte for
                    ' byte instead of structurally. The Finally block closes both streams
                    ' whichever way the loop ends.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each candidate is written stops bytes from an
                            ' earlier, longer schema from remaining and distorting the length
                            ' check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter. Only when two schemas
                            ' serialize to the same number of bytes are both rewound and compared
                            ' byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop reads one byte from each stream per pass and stops at
                                ' the end of s1 or at the first pair of bytes that differ. Take
                                ' two 100-byte schemas whose 40th bytes differ: s1.Position stops
                                ' at 40, which is not 100, so the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' If s1 was read to its end, every byte matched. The schema is
                                ' already in xs, and the type is returned without adding it again.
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
                ' Reached when no identical schema was found, including when xs had nothing for
                ' that namespace at all. The DataSet schema is registered before the type is
                ' returned.
                xs.Add(dsSchema)
                Return type
            End Function
            
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FoUTFPositionTrnDataTable
            Inherits TypedTableBase(Of FoUTFPositionTrnRow)
            
            ''' <summary>
            ''' Creates a standalone table named FoUTFPositionTrn. The table is put into its
            ''' initialization state with BeginInit, InitClass builds its schema, and EndInit
            ''' completes setup once all columns and constraints are in place.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "FoUTFPositionTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table whose schema already has this
            ''' table's shape. Table.DataSet is dereferenced, so the source table must belong to a
            ''' DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Otherwise this table keeps inheriting the value
                ' from whichever DataSet it later joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string names, so two CultureInfo instances
                ' for the same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no DataSet-level value to inherit, so they are
                ' always copied.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used by binary deserialization. The base constructor restores the columns and rows,
            ''' so this calls InitVars and does not build the schema again with InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each accessor hands back the DataColumn object itself. Callers can then read row
            ''' values or build expressions by column object and avoid string names, which typos
            ''' would break only at run time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFTrnIDColumn() As DataColumn
                Get
                    Return Me.columnqUTFTrnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFOrderIDColumn() As DataColumn
                Get
                    Return Me.columnqUTFOrderID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCampaignCodeColumn() As DataColumn
                Get
                    Return Me.columnqCampaignCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qChargeCodeColumn() As DataColumn
                Get
                    Return Me.columnqChargeCode
                End Get
            End Property
            
            ''' <summary>
            ''' TradeDate, ValueDate, ExpSettleDate and SettleDate are exposed in the same way as
            ''' the other columns. Their data types and null rules are whatever this table's schema
            ''' setup assigns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpSettleDateColumn() As DataColumn
                Get
                    Return Me.columnExpSettleDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleMethodColumn() As DataColumn
                Get
                    Return Me.columnSettleMethod
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReconKeyColumn() As DataColumn
                Get
                    Return Me.columnReconKey
                End Get
            End Property
            
            ''' <summary>
            ''' The accessors return whatever the backing column field currently holds. A table
            ''' reached before its columns are set up would yield Nothing here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OrderCurrColumn() As DataColumn
                Get
                    Return Me.columnOrderCurr
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OrderUnitColumn() As DataColumn
                Get
                    Return Me.columnOrderUnit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OrderProceedColumn() As DataColumn
                Get
                    Return Me.columnOrderProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OrderExRateColumn() As DataColumn
                Get
                    Return Me.columnOrderExRate
                End Get
            End Property
            
            ''' <summary>
            ''' TranPrice, TranUnit and the proceed and cost columns that follow are accessors only.
            ''' No value is derived here, and any relation between these amounts is kept by the code
            ''' that fills the rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As DataColumn
                Get
                    Return Me.columnTranPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranUnitColumn() As DataColumn
                Get
                    Return Me.columnTranUnit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GrossProceedColumn() As DataColumn
                Get
                    Return Me.columnGrossProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranCostColumn() As DataColumn
                Get
                    Return Me.columnTranCost
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetProceedColumn() As DataColumn
                Get
                    Return Me.columnNetProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetInvAmtColumn() As DataColumn
                Get
                    Return Me.columnNetInvAmt
                End Get
            End Property
            
            ''' <summary>
            ''' These properties are read-only. Reassigning a column field inside the class would
            ''' change what every later caller receives.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontRateColumn() As DataColumn
                Get
                    Return Me.columnUpfrontRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontChargeColumn() As DataColumn
                Get
                    Return Me.columnUpfrontCharge
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgUpFrAmtColumn() As DataColumn
                Get
                    Return Me.columnCpgUpFrAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontRebateColumn() As DataColumn
                Get
                    Return Me.columnUpfrontRebate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankChargesColumn() As DataColumn
                Get
                    Return Me.columnBankCharges
                End Get
            End Property
            
            ''' <summary>
            ''' Because the property returns the live column, a caller that changes its settings,
            ''' such as AllowDBNull or MaxLength, changes the rules for every row in the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTAmountColumn() As DataColumn
                Get
                    Return Me.columnGSTAmount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommRateColumn() As DataColumn
                Get
                    Return Me.columnBaseCommRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommAmtColumn() As DataColumn
                Get
                    Return Me.columnBaseCommAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgCommAmtColumn() As DataColumn
                Get
                    Return Me.columnCpgCommAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CommAdjColumn() As DataColumn
                Get
                    Return Me.columnCommAdj
                End Get
            End Property
            
            ''' <summary>
            ''' SwitchFee, TransferFee and ExchgRateSF are separate columns with their own
            ''' accessors. Code that copies fee values between rows must name each one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwitchFeeColumn() As DataColumn
                Get
                    Return Me.columnSwitchFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TransferFeeColumn() As DataColumn
                Get
                    Return Me.columnTransferFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateSFColumn() As DataColumn
                Get
                    Return Me.columnExchgRateSF
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCNetProceedColumn() As DataColumn
                Get
                    Return Me.columnFCNetProceed
                End Get
            End Property
            
            ''' <summary>
            ''' ThirdPartyRefId is the last column accessor of this table. A column added to the
            ''' schema needs a matching field and property here to be reachable in typed form.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ThirdPartyRefIdColumn() As DataColumn
                Get
                    Return Me.columnThirdPartyRefId
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
