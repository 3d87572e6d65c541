' Defines two typed tables nested in the DsProGenBo DataSet. The first is keyed by ValueDate,
' ExtFundCode and ExtStockCode and stores the matching qFundCode, qStockCode and qCPCode plus a
' decimal ExtUFV. The second holds per-date columns such as NAV, Cost, TWRR and the
' EAV/BAV/CAV/DAV groups. Rows are created through NewRow, which calls NewRowFromBuilder, so each
' row can be cast to its typed class. InitClass builds the columns and cached column fields once,
' in the constructor. InitVars rebinds those fields by name after cloning or deserialization, and
' the row events are forwarded to typed events. GetTypedTableSchema adds the DataSet schema to an
' XmlSchemaSet once, comparing serialized bytes to skip duplicates.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_ExcelReport
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class BoAAAPHMTempTrnDataTable
        Inherits TypedTableBase(Of BoAAAPHMTempTrnRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting before the row is marked deleted, so handlers can still read
        ''' its current values through the typed row passed in the event argument.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAPHMTempTrnRowDeleting As BoAAAPHMTempTrnRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the delete; by then the row's state is Deleted, and
        ''' reading its current values throws DeletedRowInaccessibleException, so handlers should
        ''' use the Original version if they need data.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAPHMTempTrnRowDeleted As BoAAAPHMTempTrnRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from NewBoAAAPHMTempTrnRow on this table. Rows.Add rejects a row owned
        ''' by another table. It also enforces the composite primary key and the non-null rules set
        ''' in InitClass, throwing ConstraintException or NoNullAllowedException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoAAAPHMTempTrnRow(ByVal row As BoAAAPHMTempTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The values are placed into ItemArray by position, so the argument order must match the
        ''' column order created in InitClass: ValueDate, ExtFundCode, ExtStockCode, qFundCode,
        ''' qStockCode, qCPCode, ExtUFV. A qFundCode of 16 characters exceeds MaxLength 15 and is
        ''' rejected when ItemArray is set, before the row is added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoAAAPHMTempTrnRow(ByVal ValueDate As Date, ByVal ExtFundCode As String, ByVal ExtStockCode As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal qCPCode As String, ByVal ExtUFV As Decimal) As BoAAAPHMTempTrnRow
            Dim rowBoAAAPHMTempTrnRow As BoAAAPHMTempTrnRow = CType(Me.NewRow,BoAAAPHMTempTrnRow)
            Dim columnValuesArray() As Object = New Object() {ValueDate, ExtFundCode, ExtStockCode, qFundCode, qStockCode, qCPCode, ExtUFV}
            rowBoAAAPHMTempTrnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoAAAPHMTempTrnRow)
            Return rowBoAAAPHMTempTrnRow
        End Function
        
        ''' <summary>
        ''' Rows.Find works only because InitClass made the three-column unique constraint the
        ''' primary key. The key values must be given in that same order, and string parts are
        ''' compared under the table's CaseSensitive setting. When no row matches, Find returns
        ''' Nothing and the cast passes Nothing through, so callers must test the result.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByValueDateExtFundCodeExtStockCode(ByVal ValueDate As Date, ByVal ExtFundCode As String, ByVal ExtStockCode As String) As BoAAAPHMTempTrnRow
            Return CType(Me.Rows.Find(New Object() {ValueDate, ExtFundCode, ExtStockCode}),BoAAAPHMTempTrnRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but no rows. The copy's cached column fields are then
        ''' bound to its own columns through InitVars. Without this step, the typed column
        ''' properties of the clone would not point at the clone's columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As BoAAAPHMTempTrnDataTable = CType(MyBase.Clone,BoAAAPHMTempTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this when it copies or clones the table, so the copy is this typed
        ''' class and the cast in Clone succeeds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New BoAAAPHMTempTrnDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each cached column field by name in the existing Columns collection, for tables
        ''' whose columns were created without InitClass, as after Clone or deserialization. The
        ''' names must match those used in InitClass exactly; a mismatched name leaves that field as
        ''' Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnExtFundCode = MyBase.Columns("ExtFundCode")
            Me.columnExtStockCode = MyBase.Columns("ExtStockCode")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnExtUFV = MyBase.Columns("ExtUFV")
        End Sub
        
        ''' <summary>
        ''' Called once from the constructor to build the schema. Every column is mandatory, and the
        ''' string columns get length limits that the DataTable enforces on assignment. For example,
        ''' adding a second row with the same ValueDate, ExtFundCode and ExtStockCode as an existing
        ''' row throws ConstraintException, even if every other column differs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnExtFundCode = New DataColumn("ExtFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtFundCode)
            Me.columnExtStockCode = New DataColumn("ExtStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtStockCode)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnExtUFV = New DataColumn("ExtUFV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtUFV)
            ' The final True argument marks this constraint as the primary key, which sets
            ' PrimaryKey to these three columns and enables
            ' FindByValueDateExtFundCodeExtStockCode.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnValueDate, Me.columnExtFundCode, Me.columnExtStockCode}, true))
            Me.columnValueDate.AllowDBNull = false
            Me.columnExtFundCode.AllowDBNull = false
            ' MaxLength applies only to String columns: the external codes allow 50 characters,
            ' qFundCode 15, qStockCode 50 and qCPCode 20. The Date and Decimal columns have no
            ' length limit.
            Me.columnExtFundCode.MaxLength = 50
            Me.columnExtStockCode.AllowDBNull = false
            Me.columnExtStockCode.MaxLength = 50
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            ' Because ExtUFV has no default and disallows DBNull, a row made with
            ' NewBoAAAPHMTempTrnRow must have ExtUFV set before it is added.
            Me.columnExtUFV.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' The returned row is detached, with every field DBNull, until it is passed to
        ''' AddBoAAAPHMTempTrnRow. Every column disallows nulls, so each one must be assigned first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoAAAPHMTempTrnRow() As BoAAAPHMTempTrnRow
            Return CType(Me.NewRow,BoAAAPHMTempTrnRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this factory, which is why the casts in NewBoAAAPHMTempTrnRow and the
        ''' value-based Add overload always succeed for rows of this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New BoAAAPHMTempTrnRow(builder)
        End Function
        
        ''' <summary>
        ''' The base table uses this type when it builds typed row arrays, for example for Select
        ''' results.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(BoAAAPHMTempTrnRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so plain DataTable.RowChanged subscribers see the change
        ''' before typed subscribers. The test on the backing delegate field skips allocating the
        ''' typed event argument when nobody has subscribed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BoAAAPHMTempTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent BoAAAPHMTempTrnRowChanged(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row,BoAAAPHMTempTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Follows the same order as OnRowChanged. An exception thrown by a typed RowChanging
        ''' handler propagates and aborts the pending change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BoAAAPHMTempTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent BoAAAPHMTempTrnRowChanging(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row,BoAAAPHMTempTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row passed on is already in the Deleted state, as described for the
        ''' BoAAAPHMTempTrnRowDeleted event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoAAAPHMTempTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoAAAPHMTempTrnRowDeleted(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row,BoAAAPHMTempTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the delete is applied. An exception from a handler stops the delete, and
        ''' the row keeps its current state.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoAAAPHMTempTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoAAAPHMTempTrnRowDeleting(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row,BoAAAPHMTempTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove acts like Delete followed by AcceptChanges on that row, so the row leaves
        ''' the table at once and no Deleted row is kept for later change tracking. Use row.Delete
        ''' instead when the deletion must be reported through GetChanges.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBoAAAPHMTempTrnRow(ByVal row As BoAAAPHMTempTrnRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Serves as the XmlSchemaProvider for this table type. It returns a complex type whose
        ''' content is an optional, unbounded run of XML Schema elements (an inline schema) followed
        ''' by one required diffgram element. It carries fixed namespace and tableTypeName
        ''' attributes. As a side effect, it adds the DataSet's own schema to xs unless an identical
        ''' one is already there.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is created only to read its Namespace and serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the inline schema elements
            ' optional and unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs means exactly one diffgram element is
            ' expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BoAAAPHMTempTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' When the set already holds schemas for the same target namespace, each one is
            ' serialized and compared with the DataSet schema. This lets a repeated call detect
            ' its own earlier registration instead of adding a duplicate.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is emptied and reused for each candidate, while s1 holds the DataSet
                        ' schema written once before the loop.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length cannot be identical, so the byte
                        ' comparison runs only when the lengths match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from both streams and stops at the end of
                            ' s1 or at the first differing byte. For example, with both streams 10
                            ' bytes long and a difference at index 3, both positions end at 4.
                            ' Since 4 is not 10, the schemas are treated as different.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 reaching its end means every byte matched, so the type is
                            ' returned without adding the schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed in Finally, so they are released on both the early
                    ' return of a match and the fall-through path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema exists for the namespace or none matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexNavTwrrHstDataTable
        Inherits TypedTableBase(Of LorvoVexNavTwrrHstRow)
        
        ''' <summary>
        ''' Sets the table name, then runs InitClass between BeginInit and EndInit. These are the
        ''' ISupportInitialize pair that DataTable uses to defer completing schema setup until
        ''' EndInit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LorvoVexNavTwrrHst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an untyped table into a new typed table. CaseSensitive, Locale and
        ''' Namespace are copied only when they differ from the owning DataSet's values; otherwise
        ''' the defaults are kept. The source table must belong to a DataSet, because table.DataSet
        ''' is read without a check. This constructor creates no columns and sets no column fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so two different CultureInfo objects
            ' for the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
            ' above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor rebuilds the columns from the serialized data, and InitVars then
        ''' binds the cached column fields by name. The fields would otherwise stay empty after
        ''' deserialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns its cached field without a lookup. The value is Nothing
        ''' until InitClass or InitVars has bound it, so these properties are meaningful only on a
        ''' fully constructed table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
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
        Public ReadOnly Property LastValueDateColumn() As DataColumn
            Get
                Return Me.columnLastValueDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAVColumn() As DataColumn
            Get
                Return Me.columnNAV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostColumn() As DataColumn
            Get
                Return Me.columnCost
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccMVColumn() As DataColumn
            Get
                Return Me.columnAccMV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CapitalColumn() As DataColumn
            Get
                Return Me.columnCapital
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IncomeWDLColumn() As DataColumn
            Get
                Return Me.columnIncomeWDL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LVNAVColumn() As DataColumn
            Get
                Return Me.columnLVNAV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LVCapitalColumn() As DataColumn
            Get
                Return Me.columnLVCapital
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TWRRColumn() As DataColumn
            Get
                Return Me.columnTWRR
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetTWRRColumn() As DataColumn
            Get
                Return Me.columnNetTWRR
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TWRRPriceColumn() As DataColumn
            Get
                Return Me.columnTWRRPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExpensesColumn() As DataColumn
            Get
                Return Me.columnExpenses
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImpExpColumn() As DataColumn
            Get
                Return Me.columnImpExp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EAVColumn() As DataColumn
            Get
                Return Me.columnEAV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EVGColumn() As DataColumn
            Get
                Return Me.columnEVG
            End Get
        End Property
        
        ''' <summary>
        ''' EAV, BAV, CAV and DAV each have four parallel column accessors (the base name, a VG
        ''' form, a Lst form and a TWRRPrice form). A change to one group's columns usually has
        ''' counterparts in the other three.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EAVLstColumn() As DataColumn
            Get
                Return Me.columnEAVLst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EAVTWRRPriceColumn() As DataColumn
            Get
                Return Me.columnEAVTWRRPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BAVColumn() As DataColumn
            Get
                Return Me.columnBAV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BVGColumn() As DataColumn
            Get
                Return Me.columnBVG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BAVLstColumn() As DataColumn
            Get
                Return Me.columnBAVLst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BAVTWRRPriceColumn() As DataColumn
            Get
                Return Me.columnBAVTWRRPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CAVColumn() As DataColumn
            Get
                Return Me.columnCAV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CVGColumn() As DataColumn
            Get
                Return Me.columnCVG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CAVLstColumn() As DataColumn
            Get
                Return Me.columnCAVLst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CAVTWRRPriceColumn() As DataColumn
            Get
                Return Me.columnCAVTWRRPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DAVColumn() As DataColumn
            Get
                Return Me.columnDAV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DVGColumn() As DataColumn
            Get
                Return Me.columnDVG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DAVLstColumn() As DataColumn
            Get
                Return Me.columnDAVLst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DAVTWRRPriceColumn() As DataColumn
            Get
                Return Me.columnDAVTWRRPrice
            End Get
        End Property
        
        ''' <summary>
        ''' Like every accessor here, this one returns the field bound by name, so renaming a column
        ''' requires matching changes in InitClass and InitVars.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetTWRRPriceColumn() As DataColumn
            Get
                Return Me.columnNetTWRRPrice
            End Get
        End Property
        
        ''' <summary>
        ''' KeyInDate follows the same pattern as the accessors above; it is the last of the table's
        ''' column accessors.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
