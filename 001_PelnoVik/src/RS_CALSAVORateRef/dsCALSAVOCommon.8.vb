' Defines two strongly typed tables nested in the dsCALSAVOCommon DataSet: a sector table keyed on
' qIntSector, and the API_Currency table of currency rate rows. In each table, column objects are
' held in fields, and InitVars re-reads them by name whenever the table is rebuilt by Clone or
' deserialization. The typed Add overloads build a row through NewRow, fill it positionally
' through ItemArray and then insert it. The row-event overrides run the base handling first and
' then re-raise each event as a typed event carrying the cast row. GetTypedTableSchema gives XML
' serialization a schema type and registers the DataSet schema with the caller's schema set unless
' a byte-identical copy is already present.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOCommon
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOSectorInternalCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOSectorInternalCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the deletion takes effect, and only when at least
            ''' one handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSectorInternalCalsavoRowDeleting As aaDORDAVIOSectorInternalCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row is marked deleted, so a handler can read the
            ''' row's values only through DataRowVersion.Original.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSectorInternalCalsavoRowDeleted As aaDORDAVIOSectorInternalCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and not already belong to a table;
            ''' otherwise Rows.Add throws. A qIntSector value that is already present fails the
            ''' primary-key constraint with a ConstraintException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOSectorInternalCalsavoRow(ByVal row As aaDORDAVIOSectorInternalCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are assigned by position, so the argument order must match the column order
            ''' set up in InitClass. For example, calling this twice with qIntSector 3 adds the
            ''' first row and makes the second call throw. A SectorName longer than 150 characters,
            ''' or a Nothing in any argument, is rejected because of the column rules set in
            ''' InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOSectorInternalCalsavoRow(ByVal qIntSector As Short, ByVal SectorName As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOSectorInternalCalsavoRow
                ' NewRow builds the row through NewRowFromBuilder, which is why this cast to the
                ' typed row succeeds.
                Dim rowaaDORDAVIOSectorInternalCalsavoRow As aaDORDAVIOSectorInternalCalsavoRow = CType(Me.NewRow,aaDORDAVIOSectorInternalCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qIntSector, SectorName, KeyInDate, KeyInBy}
                ' The whole ItemArray is filled while the row is still detached, so nullability
                ' and the key are checked once, when the row is added below.
                rowaaDORDAVIOSectorInternalCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIOSectorInternalCalsavoRow)
                Return rowaaDORDAVIOSectorInternalCalsavoRow
            End Function
            
            ''' <summary>
            ''' Rows.Find works only because InitClass marks qIntSector as the primary key. It
            ''' returns Nothing when no row has the given value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqIntSector(ByVal qIntSector As Short) As aaDORDAVIOSectorInternalCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qIntSector}),aaDORDAVIOSectorInternalCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema but not the rows, and it builds the new table
            ''' through CreateInstance, so the cast to the typed table holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As aaDORDAVIOSectorInternalCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOSectorInternalCalsavoDataTable)
                ' Re-binds the typed column fields to the clone's own columns by name, so the
                ' clone's column fields point at the clone's columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Makes every base operation that needs a fresh empty table of this kind produce the
            ''' typed class instead of a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New aaDORDAVIOSectorInternalCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name. If a column is renamed or missing, its field becomes
            ''' Nothing with no error at this point, so the names here must stay in step with
            ''' InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqIntSector = MyBase.Columns("qIntSector")
                Me.columnSectorName = MyBase.Columns("SectorName")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' The order of the Columns.Add calls fixes the column ordinals, and the positional
            ''' ItemArray in AddaaDORDAVIOSectorInternalCalsavoRow depends on that order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqIntSector = New Global.System.Data.DataColumn("qIntSector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnSectorName = New Global.System.Data.DataColumn("SectorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSectorName)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True argument makes this unique constraint the table's primary key,
                ' which FindByqIntSector relies on. Duplicate qIntSector values raise a
                ' ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqIntSector}, true))
                Me.columnqIntSector.AllowDBNull = false
                Me.columnqIntSector.Unique = true
                ' All four columns reject null. A row with any column still unset therefore cannot
                ' be added to Rows.
                Me.columnSectorName.AllowDBNull = false
                ' SectorName is limited to 150 characters and KeyInBy to 20. A longer string is
                ' rejected with an ArgumentException when it is assigned to the column.
                Me.columnSectorName.MaxLength = 150
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' The four required columns must be set on the returned row before it is added, or
            ''' Rows.Add throws a NoNullAllowedException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOSectorInternalCalsavoRow() As aaDORDAVIOSectorInternalCalsavoRow
                ' The new row is detached and is not in Rows until it is passed to
                ' AddaaDORDAVIOSectorInternalCalsavoRow.
                Return CType(Me.NewRow,aaDORDAVIOSectorInternalCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this to create each row, so every row made through NewRow is
            ''' the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOSectorInternalCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to use when it has to create typed row arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOSectorInternalCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base runs first, so plain RowChanged handlers see the change before the typed
            ''' event does. The event-args object is built only when a typed handler is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOSectorInternalCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSectorInternalCalsavoRowChanged(Me, New aaDORDAVIOSectorInternalCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSectorInternalCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the change is applied. An exception thrown by a handler of either the
            ''' base event or the typed event stops the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOSectorInternalCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSectorInternalCalsavoRowChanging(Me, New aaDORDAVIOSectorInternalCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSectorInternalCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern as OnRowChanged: base deletion notification first, then the typed
            ''' Deleted event if anyone subscribed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOSectorInternalCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSectorInternalCalsavoRowDeleted(Me, New aaDORDAVIOSectorInternalCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSectorInternalCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the row is marked deleted. A handler that throws prevents the deletion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOSectorInternalCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSectorInternalCalsavoRowDeleting(Me, New aaDORDAVIOSectorInternalCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSectorInternalCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out at once instead of marking it Deleted, so no pending
            ''' deletion remains for a later update. A row that is not in this table raises an
            ''' ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOSectorInternalCalsavoRow(ByVal row As aaDORDAVIOSectorInternalCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the complex type that describes this table for XML serialization. The type's
            ''' sequence allows any number of optional XML Schema elements followed by exactly one
            ''' diffgram element. Two fixed attributes carry the DataSet namespace and the table
            ''' type name. As a side effect, the DataSet's own schema is added to xs when no
            ''' identical copy is found there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with an unbounded MaxOccurs lets an inline schema be present or
                ' absent. Lax processing validates those elements only when a definition for them
                ' is available.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element after any schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the attribute to the DataSet namespace ties the serialized table to that
                ' DataSet's schema.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOSectorInternalCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the target namespace is not yet in the set, no comparison is needed and the
                ' schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once, outside the loop, and every
                        ' candidate is compared against these same bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 for each candidate keeps bytes from the previous
                            ' candidate from lingering in the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of unequal serialized length are skipped without any byte
                            ' comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step until s1 is exhausted or a pair of
                                ' bytes differs. For two identical 500-byte writes, all 500 pairs
                                ' match, Position reaches 500, and the type is returned without
                                ' registering a duplicate schema.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or when no candidate passed the
                ' comparison; the DataSet schema is then registered in the caller's set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class API_CurrencyDataTable
            Inherits Global.System.Data.TypedTableBase(Of API_CurrencyRow)
            
            ''' <summary>
            ''' Each column field is exposed through its matching Column property. InitVars
            ''' re-points the fields after Clone and after deserialization, so code that reads them
            ''' sees the current table's columns.
            ''' </summary>
            Private columnCode As Global.System.Data.DataColumn
            
            Private columnEffDate As Global.System.Data.DataColumn
            
            Private columnRate As Global.System.Data.DataColumn
            
            Private columnBuyRate As Global.System.Data.DataColumn
            
            Private columnSellRate As Global.System.Data.DataColumn
            
            Private columnSession As Global.System.Data.DataColumn
            
            Private columnBCode As Global.System.Data.DataColumn
            
            Private columncreated_by As Global.System.Data.DataColumn
            
            Private columncreated_at As Global.System.Data.DataColumn
            
            Private columnupdated_by As Global.System.Data.DataColumn
            
            Private columnupdated_at As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TableName is set before the column setup. BeginInit and EndInit bracket InitClass so
            ''' the table finishes initializing as one unit when EndInit runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "API_Currency"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings only; no columns or rows are copied. table.DataSet is
            ''' read without a check, so the source table must belong to a DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Otherwise the new table keeps its own default.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two cultures with the same name,
                ' for example two en-US instances, count as equal and Locale is left alone.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whatever the DataSet holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' These properties let callers use the DataColumn objects directly, for expressions,
            ''' sorting or binding, without repeating column name strings.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EffDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEffDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuyRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SellRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSellRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SessionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSession
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property created_byColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columncreated_by
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property created_atColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columncreated_at
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property updated_byColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnupdated_by
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property updated_atColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnupdated_at
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from property browsers. Because it returns Rows.Count, rows marked Deleted
            ''' but not yet accepted are still counted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Zero-based index into Rows. An index outside 0 to Count - 1 throws instead of
            ''' returning Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As API_CurrencyRow
                Get
                    Return CType(Me.Rows(index),API_CurrencyRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event API_CurrencyRowChanging As API_CurrencyRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event API_CurrencyRowChanged As API_CurrencyRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event API_CurrencyRowDeleting As API_CurrencyRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event API_CurrencyRowDeleted As API_CurrencyRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be detached and created by this table's NewRow; otherwise Rows.Add
            ''' throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddAPI_CurrencyRow(ByVal row As API_CurrencyRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The eleven arguments fill ItemArray by position, so their order must match the
            ''' column order. EffDate, created_at and updated_at are passed as strings and are
            ''' stored as given; no date parsing happens here. Rate is passed as an Integer, while
            ''' BuyRate and SellRate are passed as Doubles.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddAPI_CurrencyRow(ByVal Code As String, ByVal EffDate As String, ByVal Rate As Integer, ByVal BuyRate As Double, ByVal SellRate As Double, ByVal Session As String, ByVal BCode As String, ByVal created_by As String, ByVal created_at As String, ByVal updated_by As String, ByVal updated_at As String) As API_CurrencyRow
                ' The cast holds only because NewRow produces API_CurrencyRow instances for this
                ' table.
                Dim rowAPI_CurrencyRow As API_CurrencyRow = CType(Me.NewRow,API_CurrencyRow)
                Dim columnValuesArray() As Object = New Object() {Code, EffDate, Rate, BuyRate, SellRate, Session, BCode, created_by, created_at, updated_by, updated_at}
                rowAPI_CurrencyRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowAPI_CurrencyRow)
                Return rowAPI_CurrencyRow
            End Function
            
            ''' <summary>
            ''' As with the sector table, the base Clone copies the schema without rows, and
            ''' InitVars re-binds the column fields so the clone's Column properties refer to its
            ''' own columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As API_CurrencyDataTable = CType(MyBase.Clone,API_CurrencyDataTable)
                cln.InitVars
                Return cln
            End Function
            
        End Class
        
    End Class
    
End Namespace
