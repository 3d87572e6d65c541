' Defines the strongly typed tables of the DsProGenUp DataSet: a table of switch transaction rows
' with twelve non-null columns and a four-column composite primary key, plus the start of a second
' typed table named spUPErrHandling. The switch table builds its columns in InitClass and rebinds
' its column fields by name in InitVars after cloning, so the typed column accessors, the
' positional Add overload and the keyed Find all depend on that column order and key. Row change
' and delete notifications first run the base DataTable handlers and then re-raise typed events
' carrying the typed row. GetTypedTableSchema supplies the XML schema for serialization and adds
' the DataSet schema to the caller's schema set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits DataSet
    
    Partial Public Class BoAAAUPricingSwitchTrnDataTable
        Inherits TypedTableBase(Of BoAAAUPricingSwitchTrnRow)
        
        ''' <summary>
        ''' Returns the column field that InitClass creates, or that InitVars rebinds by name; it
        ''' stays Nothing until one of them has run on this instance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qValDateColumn() As DataColumn
            Get
                Return Me.columnqValDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefFundCodeColumn() As DataColumn
            Get
                Return Me.columnRefFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundFromColumn() As DataColumn
            Get
                Return Me.columnFundFrom
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundToColumn() As DataColumn
            Get
                Return Me.columnFundTo
            End Get
        End Property
        
        ''' <summary>
        ''' Holds a string of at most 7 characters, a limit set in InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyPairColumn() As DataColumn
            Get
                Return Me.columnqCurrencyPair
            End Get
        End Property
        
        ''' <summary>
        ''' The only Double column; the unit and amount columns use Decimal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SwitchExRateColumn() As DataColumn
            Get
                Return Me.columnSwitchExRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFromColumn() As DataColumn
            Get
                Return Me.columnUnitFrom
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitToColumn() As DataColumn
            Get
                Return Me.columnUnitTo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountFromColumn() As DataColumn
            Get
                Return Me.columnAmountFrom
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountToColumn() As DataColumn
            Get
                Return Me.columnAmountTo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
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
        ''' Reads Rows.Count on each call, so rows marked Deleted but not yet accepted are still
        ''' counted.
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
        ''' Casts the untyped row, which works because NewRowFromBuilder makes every row of this
        ''' table a BoAAAUPricingSwitchTrnRow; an index outside 0 to Count-1 throws from the Rows
        ''' collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAUPricingSwitchTrnRow
            Get
                Return CType(Me.Rows(index),BoAAAUPricingSwitchTrnRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging after the base handlers have run, with the typed row and the
        ''' DataRowAction of the change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAUPricingSwitchTrnRowChanging As BoAAAUPricingSwitchTrnRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAUPricingSwitchTrnRowChanged As BoAAAUPricingSwitchTrnRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAUPricingSwitchTrnRowDeleting As BoAAAUPricingSwitchTrnRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAUPricingSwitchTrnRowDeleted As BoAAAUPricingSwitchTrnRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewRow and not already be attached; a key that
        ''' duplicates an existing row fails the primary-key constraint, and the row is not added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoAAAUPricingSwitchTrnRow(ByVal row As BoAAAUPricingSwitchTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call, returning the attached row so callers can
        ''' keep editing it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoAAAUPricingSwitchTrnRow( _
                    ByVal qValDate As Date,  _
                    ByVal RefFundCode As String,  _
                    ByVal FundFrom As String,  _
                    ByVal FundTo As String,  _
                    ByVal qCurrencyPair As String,  _
                    ByVal SwitchExRate As Double,  _
                    ByVal UnitFrom As Decimal,  _
                    ByVal UnitTo As Decimal,  _
                    ByVal AmountFrom As Decimal,  _
                    ByVal AmountTo As Decimal,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String) As BoAAAUPricingSwitchTrnRow
            Dim rowBoAAAUPricingSwitchTrnRow As BoAAAUPricingSwitchTrnRow = CType(Me.NewRow,BoAAAUPricingSwitchTrnRow)
            ' The order here must match the column order in InitClass, because ItemArray assigns
            ' by position: element 0 goes to qValDate, element 5 to SwitchExRate, and so on up to
            ' element 11, KeyInBy.
            Dim columnValuesArray() As Object = New Object() {qValDate, RefFundCode, FundFrom, FundTo, qCurrencyPair, SwitchExRate, UnitFrom, UnitTo, AmountFrom, AmountTo, KeyInDate, KeyInBy}
            ' Each value is checked against its column as it is assigned, so a RefFundCode longer
            ' than 15 characters is rejected here, before the row is ever added.
            rowBoAAAUPricingSwitchTrnRow.ItemArray = columnValuesArray
            ' Adding enforces the composite key: a second row with the same qValDate, RefFundCode,
            ' FundFrom and FundTo throws a ConstraintException, and the new row stays detached.
            Me.Rows.Add(rowBoAAAUPricingSwitchTrnRow)
            Return rowBoAAAUPricingSwitchTrnRow
        End Function
        
        ''' <summary>
        ''' Looks up the primary key that InitClass declares; Rows.Find returns Nothing when no row
        ''' matches, so callers must test for Nothing before using the result.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqValDateRefFundCodeFundFromFundTo(ByVal qValDate As Date, ByVal RefFundCode As String, ByVal FundFrom As String, ByVal FundTo As String) As BoAAAUPricingSwitchTrnRow
            ' Key values are given in the same order as the primary-key columns: date,
            ' RefFundCode, FundFrom, FundTo.
            Return CType(Me.Rows.Find(New Object() {qValDate, RefFundCode, FundFrom, FundTo}),BoAAAUPricingSwitchTrnRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance made by CreateInstance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As BoAAAUPricingSwitchTrnDataTable = CType(MyBase.Clone,BoAAAUPricingSwitchTrnDataTable)
            ' Without this step the clone's column fields would stay unset, so its typed column
            ' accessors would not refer to the clone's own columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this when it needs an empty table, such as in Clone, so that the
        ''' copy is again of this typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New BoAAAUPricingSwitchTrnDataTable()
        End Function
        
        ''' <summary>
        ''' Used after the columns already exist, as on a clone; a name lookup that finds no column
        ''' leaves the field as Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqValDate = MyBase.Columns("qValDate")
            Me.columnRefFundCode = MyBase.Columns("RefFundCode")
            Me.columnFundFrom = MyBase.Columns("FundFrom")
            Me.columnFundTo = MyBase.Columns("FundTo")
            Me.columnqCurrencyPair = MyBase.Columns("qCurrencyPair")
            Me.columnSwitchExRate = MyBase.Columns("SwitchExRate")
            Me.columnUnitFrom = MyBase.Columns("UnitFrom")
            Me.columnUnitTo = MyBase.Columns("UnitTo")
            Me.columnAmountFrom = MyBase.Columns("AmountFrom")
            Me.columnAmountTo = MyBase.Columns("AmountTo")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        ''' <summary>
        ''' Creates the twelve columns in a fixed order that the positional Add overload and the
        ''' Find key order both rely on, then adds the key and the column limits.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqValDate = New DataColumn("qValDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqValDate)
            Me.columnRefFundCode = New DataColumn("RefFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefFundCode)
            Me.columnFundFrom = New DataColumn("FundFrom", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundFrom)
            Me.columnFundTo = New DataColumn("FundTo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundTo)
            Me.columnqCurrencyPair = New DataColumn("qCurrencyPair", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyPair)
            Me.columnSwitchExRate = New DataColumn("SwitchExRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSwitchExRate)
            Me.columnUnitFrom = New DataColumn("UnitFrom", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFrom)
            Me.columnUnitTo = New DataColumn("UnitTo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitTo)
            Me.columnAmountFrom = New DataColumn("AmountFrom", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountFrom)
            Me.columnAmountTo = New DataColumn("AmountTo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountTo)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True makes this unique constraint the table's primary key, which is what
            ' Rows.Find searches; no two rows may share the same four values.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqValDate, Me.columnRefFundCode, Me.columnFundFrom, Me.columnFundTo}, true))
            ' Every column rejects DBNull, so a row added without a value for any column fails on
            ' Add.
            Me.columnqValDate.AllowDBNull = false
            Me.columnRefFundCode.AllowDBNull = false
            ' MaxLength caps string length: RefFundCode 15, FundFrom and FundTo 18, qCurrencyPair
            ' 7 and KeyInBy 20 characters.
            Me.columnRefFundCode.MaxLength = 15
            Me.columnFundFrom.AllowDBNull = false
            Me.columnFundFrom.MaxLength = 18
            Me.columnFundTo.AllowDBNull = false
            Me.columnFundTo.MaxLength = 18
            Me.columnqCurrencyPair.AllowDBNull = false
            Me.columnqCurrencyPair.MaxLength = 7
            Me.columnSwitchExRate.AllowDBNull = false
            Me.columnUnitFrom.AllowDBNull = false
            Me.columnUnitTo.AllowDBNull = false
            Me.columnAmountFrom.AllowDBNull = false
            Me.columnAmountTo.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema; it only becomes part of the table after
        ''' AddBoAAAUPricingSwitchTrnRow, and all twelve columns need values first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoAAAUPricingSwitchTrnRow() As BoAAAUPricingSwitchTrnRow
            Return CType(Me.NewRow,BoAAAUPricingSwitchTrnRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this, which is why every row in this table can be cast to the
        ''' typed row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New BoAAAUPricingSwitchTrnRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type the table holds, matching the type built in
        ''' NewRowFromBuilder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(BoAAAUPricingSwitchTrnRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so untyped RowChanged listeners are notified before the
        ''' typed event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The event's backing field is Nothing when no handler is attached; the check skips
            ' building the typed event object in that case.
            If (Not (Me.BoAAAUPricingSwitchTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent BoAAAUPricingSwitchTrnRowChanged(Me, New BoAAAUPricingSwitchTrnRowChangeEvent(CType(e.Row,BoAAAUPricingSwitchTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Runs before the change is applied, so handlers of either event see the row in its
            ' pre-change state.
            MyBase.OnRowChanging(e)
            If (Not (Me.BoAAAUPricingSwitchTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent BoAAAUPricingSwitchTrnRowChanging(Me, New BoAAAUPricingSwitchTrnRowChangeEvent(CType(e.Row,BoAAAUPricingSwitchTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after deletion, when the row is in the Deleted state and its current values
            ' are no longer readable.
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoAAAUPricingSwitchTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoAAAUPricingSwitchTrnRowDeleted(Me, New BoAAAUPricingSwitchTrnRowChangeEvent(CType(e.Row,BoAAAUPricingSwitchTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before deletion, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoAAAUPricingSwitchTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoAAAUPricingSwitchTrnRowDeleting(Me, New BoAAAUPricingSwitchTrnRowChangeEvent(CType(e.Row,BoAAAUPricingSwitchTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and also accepts that change, so the row leaves the
        ''' collection entirely instead of staying in the Deleted state for a later update.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBoAAAUPricingSwitchTrnRow(ByVal row As BoAAAUPricingSwitchTrnRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Serves as the XML schema provider for this table: it returns a complex type describing
        ''' the table and makes sure the enclosing DataSet schema is present in xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenUp = New DsProGenUp()
            ' The first wildcard allows zero or more elements from the XML Schema namespace, with
            ' lax validation, so an inline schema can come before the data.
            Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' holds the row data; MaxOccurs stays at its default of one.
            Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' These fixed attributes record the DataSet namespace and the table type name, so the
            ' serialized form identifies which typed table it describes.
            Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BoAAAUPricingSwitchTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema that comes from a fresh DsProGenUp instance is the one that is compared
            ' with, or added to, the schemas already in xs.
            Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A schema with the same target namespace does not prove it is the same schema, so
            ' each candidate is compared byte by byte after being written out.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try 
                    Dim schema As Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                        ' The second stream is emptied before each candidate is written, so every
                        ' comparison starts from a clean buffer.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length check first rules out schemas that cannot match without reading
                        ' a single byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per step and stops at the first
                            ' difference or at the end of s1; the loop body is empty because
                            ' ReadByte itself advances both positions.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already in xs and is not added a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally closes both streams whether the method returns early from inside
                    ' the loop or falls through.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this namespace, or none of those schemas is
            ' byte-identical to this one.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spUPErrHandlingDataTable
        Inherits TypedTableBase(Of spUPErrHandlingRow)
        
        ''' <summary>
        ''' Sets the table name, then builds the columns between BeginInit and EndInit so the table
        ''' is treated as being initialized while its schema is put together.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spUPErrHandling"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Expects the source table to belong to a DataSet, since it reads the DataSet's settings;
        ''' it copies only table-level settings, not columns or rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value, so settings the table merely inherits stay inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two cultures with the same name
            ' count as equal.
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
        ''' Used when rebuilding the table from serialized data: the base constructor restores the
        ''' columns and InitVars then binds the column fields to them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Counts the rows in the collection, including rows in the Deleted state that have not yet
        ''' been accepted.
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
        ''' Casts the row at the given index to the typed row class; an index outside 0 to Count-1
        ''' throws from the Rows collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spUPErrHandlingRow
            Get
                Return CType(Me.Rows(index),spUPErrHandlingRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
