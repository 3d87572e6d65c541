' Continues the nested table classes of a typed DataSet: it finishes a lookup table and defines a
' strategy table with four required columns keyed by a unique code. A freshly constructed table
' builds its columns and constraints in InitClass. After cloning or deserialization, InitVars
' instead re-reads the column fields by name, so the typed accessors point at the columns the
' instance actually holds. Row changes raised by the base DataTable are passed on as typed events
' that carry the typed row and the action. GetTypedTableSchema describes a table to XML
' serialization and adds the whole dataset schema to the caller's schema set unless a
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paaDORDAVIOFundGrpCalsavoLookUpDataTable
        Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOFundGrpCalsavoLookUpRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' DataTable.Clone obtains the new instance through CreateInstance, so the copy can be
            ' cast back to this typed class; only the structure is copied, not the rows.
            Dim cln As paaDORDAVIOFundGrpCalsavoLookUpDataTable = CType(MyBase.Clone,paaDORDAVIOFundGrpCalsavoLookUpDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Base-class paths such as Clone call this to get an instance of the typed class
            ' rather than a plain DataTable.
            Return New paaDORDAVIOFundGrpCalsavoLookUpDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpaaDORDAVIOFundGrpCalsavoLookUpRow() As paaDORDAVIOFundGrpCalsavoLookUpRow
            ' NewRow creates the row through NewRowFromBuilder, so this cast always succeeds; the
            ' returned row stays detached until it is added to Rows.
            Return CType(Me.NewRow,paaDORDAVIOFundGrpCalsavoLookUpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The DataTable calls this for every row it creates, so all rows in the table are
            ' instances of the typed row class.
            Return New paaDORDAVIOFundGrpCalsavoLookUpRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class it holds, so typed row arrays are created with
            ' the right element type.
            Return GetType(paaDORDAVIOFundGrpCalsavoLookUpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so ordinary RowChanged subscribers see the change
            ' before the typed event fires.
            MyBase.OnRowChanged(e)
            ' The hidden ...Event field is Nothing while no handler is attached; the check skips
            ' building the argument object when nothing is listening.
            If (Not (Me.paaDORDAVIOFundGrpCalsavoLookUpRowChangedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOFundGrpCalsavoLookUpRowChanged(Me, New paaDORDAVIOFundGrpCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOFundGrpCalsavoLookUpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is applied; an exception thrown by a handler propagates out
            ' of the edit that triggered it.
            MyBase.OnRowChanging(e)
            If (Not (Me.paaDORDAVIOFundGrpCalsavoLookUpRowChangingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOFundGrpCalsavoLookUpRowChanging(Me, New paaDORDAVIOFundGrpCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOFundGrpCalsavoLookUpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row passed on here is already marked Deleted, so reading its current values from
            ' a handler will fail.
            MyBase.OnRowDeleted(e)
            If (Not (Me.paaDORDAVIOFundGrpCalsavoLookUpRowDeletedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOFundGrpCalsavoLookUpRowDeleted(Me, New paaDORDAVIOFundGrpCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOFundGrpCalsavoLookUpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the row is marked Deleted, while its values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.paaDORDAVIOFundGrpCalsavoLookUpRowDeletingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOFundGrpCalsavoLookUpRowDeleting(Me, New paaDORDAVIOFundGrpCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOFundGrpCalsavoLookUpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepaaDORDAVIOFundGrpCalsavoLookUpRow(ByVal row As paaDORDAVIOFundGrpCalsavoLookUpRow)
            ' Rows.Remove takes the row out of the table at once instead of leaving it marked
            ' Deleted, so no deletion is recorded for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The returned complex type is what XML serialization uses for this table: an open
            ' sequence plus two fixed attributes.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance is created only to read its namespace and its full
            ' serializable schema.
            Dim ds As dsCALSAVOTran = New dsCALSAVOTran()
            ' The first wildcard admits zero to unbounded elements from the XML Schema namespace,
            ' which lets an inline schema come before the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one element from the diffgram namespace
            ' (MaxOccurs keeps its default of 1), which carries the row data.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed attributes record the dataset namespace and the typed table name, so a
            ' reader can map the XML back to this table class.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "paaDORDAVIOFundGrpCalsavoLookUpDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is only needed when the set already holds a schema for the same target
            ' namespace; otherwise the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset's own schema is written once into s1; each candidate schema is
                    ' then written into s2 and compared against it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied for every candidate so that bytes from the previous schema
                        ' cannot remain and distort the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first as a cheap filter; for example, a 1200-byte
                        ' schema and a 1201-byte schema never reach the byte loop.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together one byte per step; the loop stops at
                            ' the end of s1 or right after the first pair of unequal bytes.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Only a full match leaves s1 at its end. For two 1200-byte streams
                            ' that differ at byte 500, ReadByte has already moved s1 to 501, so
                            ' the next candidate is tried. For identical streams, Position reaches
                            ' 1200 and the method returns without adding a duplicate.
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
            ' Reached when no identical schema was found; repeated calls with the same set then
            ' take the early Return instead of adding again.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOStrategyCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOStrategyCalsavoRow)
        
        ''' <summary>
        ''' The four column fields are filled by InitClass for a new table or by InitVars for a
        ''' clone or a deserialized table; the typed properties and row accessors read them.
        ''' </summary>
        Private columnqStrategyCode As Global.System.Data.DataColumn
        
        Private columnStrategyName As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' TableName is set before the columns are built. BeginInit and EndInit bracket
            ' InitClass so the columns and constraints are set up as one initialization batch.
            MyBase.New
            Me.TableName = "aaDORDAVIOStrategyCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Copies table-level settings from another table, but CaseSensitive, Locale and
            ' Namespace are copied only when they differ from the source's dataset, so inherited
            ' values stay inherited; the source table must belong to a DataSet or the comparisons
            ' throw. Locale is compared by its culture name.
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data, so InitClass is
            ' skipped and InitVars only binds the fields to those existing columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column accessors return the cached fields as they are, so they reflect whatever
        ''' InitClass or InitVars last assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStrategyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStrategyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StrategyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrategyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that have not yet been accepted, so this
                ' can exceed the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOStrategyCalsavoRow
            Get
                ' Indexes straight into Rows; an index outside 0 to Count-1 throws, and deleted
                ' rows are returned like any other.
                Return CType(Me.Rows(index),aaDORDAVIOStrategyCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the OnRow... overrides below, each after the base
        ''' DataTable event of the same kind.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOStrategyCalsavoRowChanging As aaDORDAVIOStrategyCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOStrategyCalsavoRowChanged As aaDORDAVIOStrategyCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOStrategyCalsavoRowDeleting As aaDORDAVIOStrategyCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOStrategyCalsavoRowDeleted As aaDORDAVIOStrategyCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOStrategyCalsavoRow(ByVal row As aaDORDAVIOStrategyCalsavoRow)
            ' The row must come from this table's NewRow and must be detached; adding a row whose
            ' qStrategyCode already exists throws a ConstraintException because of the primary
            ' key.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOStrategyCalsavoRow(ByVal qStrategyCode As String, ByVal StrategyName As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOStrategyCalsavoRow
            Dim rowaaDORDAVIOStrategyCalsavoRow As aaDORDAVIOStrategyCalsavoRow = CType(Me.NewRow,aaDORDAVIOStrategyCalsavoRow)
            ' The array order must match the column order set in InitClass: code, name, date,
            ' user. A Nothing entry takes the column default, which is DBNull here, so Rows.Add
            ' then rejects it because every column disallows nulls.
            Dim columnValuesArray() As Object = New Object() {qStrategyCode, StrategyName, KeyInDate, KeyInBy}
            ' Assigning ItemArray also enforces MaxLength; for example, a 51-character code fails
            ' here before the row is ever added.
            rowaaDORDAVIOStrategyCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIOStrategyCalsavoRow)
            Return rowaaDORDAVIOStrategyCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqStrategyCode(ByVal qStrategyCode As String) As aaDORDAVIOStrategyCalsavoRow
            ' Rows.Find searches on the primary key that Constraint1 sets up, so the key array
            ' holds exactly one value, the code; it returns Nothing when no row matches, and the
            ' match follows the table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {qStrategyCode}),aaDORDAVIOStrategyCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' Base Clone builds the copy's columns, so InitVars re-reads the fields by name to
            ' make the typed accessors refer to the copy's columns and not those of this table.
            Dim cln As aaDORDAVIOStrategyCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOStrategyCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Used by Clone; the new instance runs the public constructor and so builds its own
            ' columns first.
            Return New aaDORDAVIOStrategyCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookup by name returns Nothing for a missing column, so these names must match the
            ' ones InitClass creates and the ones in any serialized schema.
            Me.columnqStrategyCode = MyBase.Columns("qStrategyCode")
            Me.columnStrategyName = MyBase.Columns("StrategyName")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, which fixes the ItemArray positions 0 to 3 used by
            ' the row-adding overload.
            Me.columnqStrategyCode = New Global.System.Data.DataColumn("qStrategyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStrategyCode)
            Me.columnStrategyName = New Global.System.Data.DataColumn("StrategyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrategyName)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True makes this unique constraint the primary key, which
            ' FindByqStrategyCode depends on and which rejects duplicate codes.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqStrategyCode}, true))
            ' All four columns disallow DBNull, so a row missing any value fails when it is added
            ' or when an attached row is edited.
            Me.columnqStrategyCode.AllowDBNull = false
            Me.columnqStrategyCode.Unique = true
            ' MaxLength is checked on assignment: 50 characters for the code, 150 for the name and
            ' 20 for KeyInBy; KeyInDate has no limit because it is a Date.
            Me.columnqStrategyCode.MaxLength = 50
            Me.columnStrategyName.AllowDBNull = false
            Me.columnStrategyName.MaxLength = 150
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOStrategyCalsavoRow() As aaDORDAVIOStrategyCalsavoRow
            ' The row is detached and counts for nothing until it is added with
            ' AddaaDORDAVIOStrategyCalsavoRow.
            Return CType(Me.NewRow,aaDORDAVIOStrategyCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by the table for each row it creates, so rows from NewRow, Clone and merges
            ' all come out as the typed row class.
            Return New aaDORDAVIOStrategyCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Gives the base table the typed row class, so row arrays it builds have the right
            ' element type.
            Return GetType(aaDORDAVIOStrategyCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base event fires first, then the typed event, but only when a handler is
            ' attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOStrategyCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOStrategyCalsavoRowChanged(Me, New aaDORDAVIOStrategyCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOStrategyCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is applied, so a handler that throws stops the edit or the
            ' add that caused it.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOStrategyCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOStrategyCalsavoRowChanging(Me, New aaDORDAVIOStrategyCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOStrategyCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' At this point the row is in the Deleted state and its current values can no longer
            ' be read.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOStrategyCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOStrategyCalsavoRowDeleted(Me, New aaDORDAVIOStrategyCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOStrategyCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the row is marked Deleted, while its values are still readable by
            ' handlers.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOStrategyCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOStrategyCalsavoRowDeleting(Me, New aaDORDAVIOStrategyCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOStrategyCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOStrategyCalsavoRow(ByVal row As aaDORDAVIOStrategyCalsavoRow)
            ' Removes the row outright rather than marking it Deleted, so no pending deletion
            ' remains in the table's change tracking.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
