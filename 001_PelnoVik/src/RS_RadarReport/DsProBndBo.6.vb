' Defines two typed tables inside the DsProBndBo dataset. The first, BoAAASPPIHst, keeps one
' history row per HistoryDate and qStockCode pair. The second, ECLDiminutionReport, exposes
' columns named for fund, stock, parcel, face value, cost, market value and diminution. Each
' table's no-argument constructor builds its schema through InitClass between BeginInit and
' EndInit. The deserialization constructor and Clone instead call InitVars, which re-binds the
' cached column fields by name to columns the base class already holds. Typed row events are
' raised by the OnRow overrides after the base handlers run. GetTypedTableSchema gives XML
' serialization a schema for the table type and adds the dataset schema to the caller's set only
' when an identical copy is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_RadarReport
Partial Public Class DsProBndBo
    Inherits DataSet
    
    ''' <summary>
    ''' The XmlSchemaProvider attribute makes XML serialization call GetTypedTableSchema for this
    ''' type instead of reflecting over its public members.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class BoAAASPPIHstDataTable
        Inherits TypedTableBase(Of BoAAASPPIHstRow)
        
        ''' <summary>
        ''' Each column is cached in a field so the typed accessors and row code avoid a name
        ''' lookup. The fields must be reassigned by InitClass or InitVars whenever the Columns
        ''' collection is built or rebuilt.
        ''' </summary>
        Private columnHistoryDate As DataColumn
        
        ''' <summary>
        ''' Together with HistoryDate, this column forms Constraint1, which is the table's unique
        ''' primary key and the key used by FindByHistoryDateqStockCode.
        ''' </summary>
        Private columnqStockCode As DataColumn
        
        Private columnISINCode As DataColumn
        
        Private columnStockName As DataColumn
        
        Private columnSPPITestResult As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The table name is set before the columns so the table matches the name the dataset
            ' and XML use. BeginInit and EndInit wrap InitClass so that the columns and the
            ' constraint are added as one initialization block.
            MyBase.New
            Me.TableName = "BoAAASPPIHst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies only table-level settings from an existing table; no columns or rows are
            ' copied. Case sensitivity, locale and namespace are taken over only where they differ
            ' from the owning dataset, so otherwise the table keeps following the dataset. The
            ' source table must belong to a DataSet, because each comparison reads table.DataSet.
            MyBase.New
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the columns from the serialized data, so InitVars only
            ' points the cached fields at them and creates nothing new.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column accessor returns the cached DataColumn object itself, not a value. It can be
        ''' used with a row indexer such as row(HistoryDateColumn), or for binding and sorting,
        ''' without a name lookup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As DataColumn
            Get
                Return Me.columnHistoryDate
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
        Public ReadOnly Property ISINCodeColumn() As DataColumn
            Get
                Return Me.columnISINCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As DataColumn
            Get
                Return Me.columnStockName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SPPITestResultColumn() As DataColumn
            Get
                Return Me.columnSPPITestResult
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows marked Deleted that have not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAASPPIHstRow
            Get
                ' The index is zero-based into Rows, and an index out of range throws from the
                ' collection. The cast holds because NewRowFromBuilder makes every row of this
                ' table a BoAAASPPIHstRow.
                Return CType(Me.Rows(index),BoAAASPPIHstRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These are typed counterparts of the base row events. Each one is raised from the
        ''' matching OnRow override, after the base handlers, and only when a handler is attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAASPPIHstRowChanging As BoAAASPPIHstRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAASPPIHstRowChanged As BoAAASPPIHstRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAASPPIHstRowDeleting As BoAAASPPIHstRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAASPPIHstRowDeleted As BoAAASPPIHstRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoAAASPPIHstRow(ByVal row As BoAAASPPIHstRow)
            ' Adding enforces Constraint1 and the non-null rules. A row whose HistoryDate and
            ' qStockCode pair already exists throws a ConstraintException, and a row that already
            ' belongs to a table is rejected.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoAAASPPIHstRow(ByVal HistoryDate As Date, ByVal qStockCode As String, ByVal ISINCode As String, ByVal StockName As String, ByVal SPPITestResult As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As BoAAASPPIHstRow
            ' The row starts detached with default values, and it joins the table only at Rows.Add
            ' below.
            Dim rowBoAAASPPIHstRow As BoAAASPPIHstRow = CType(Me.NewRow,BoAAASPPIHstRow)
            ' The values must follow the column order set in InitClass: HistoryDate, qStockCode,
            ' ISINCode, StockName, SPPITestResult, KeyInDate, KeyInBy. Swapping two string
            ' arguments would silently store them in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {HistoryDate, qStockCode, ISINCode, StockName, SPPITestResult, KeyInDate, KeyInBy}
            rowBoAAASPPIHstRow.ItemArray = columnValuesArray
            ' For example, a second call with the same HistoryDate and qStockCode but a different
            ' StockName fails here with a ConstraintException, and nothing is added.
            Me.Rows.Add(rowBoAAASPPIHstRow)
            Return rowBoAAASPPIHstRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByHistoryDateqStockCode(ByVal HistoryDate As Date, ByVal qStockCode As String) As BoAAASPPIHstRow
            ' Find uses the primary key created by Constraint1, so the key values go in
            ' HistoryDate then qStockCode order. Nothing is returned when no row matches. Date
            ' comparison includes the time part, so a HistoryDate carrying a time matches only a
            ' row stored with that same time.
            Return CType(Me.Rows.Find(New Object() {HistoryDate, qStockCode}),BoAAASPPIHstRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone builds the new table through CreateInstance and copies the schema.
            ' InitVars then points the cached fields at the columns the clone actually holds, so
            ' its accessors do not refer to columns from another table.
            Dim cln As BoAAASPPIHstDataTable = CType(MyBase.Clone,BoAAASPPIHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this whenever it needs a fresh instance, as Clone does, so that
            ' copies keep this typed class rather than a plain DataTable.
            Return New BoAAASPPIHstDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, so renaming a column in InitClass needs the same
            ' change here. A name that is not found leaves its field as Nothing.
            Me.columnHistoryDate = MyBase.Columns("HistoryDate")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnISINCode = MyBase.Columns("ISINCode")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnSPPITestResult = MyBase.Columns("SPPITestResult")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added here fixes the ItemArray positions that
            ' AddBoAAASPPIHstRow relies on.
            Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistoryDate)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnISINCode = New DataColumn("ISINCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISINCode)
            Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnSPPITestResult = New DataColumn("SPPITestResult", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPPITestResult)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The True argument makes HistoryDate and qStockCode the primary key. Find depends on
            ' this key, and any duplicate pair is rejected on add.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnHistoryDate, Me.columnqStockCode}, true))
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnqStockCode.AllowDBNull = false
            ' With MaxLength at 50, assigning a longer string throws instead of truncating. The
            ' same rule applies to ISINCode, SPPITestResult and KeyInBy.
            Me.columnqStockCode.MaxLength = 50
            Me.columnISINCode.AllowDBNull = false
            Me.columnISINCode.MaxLength = 50
            Me.columnStockName.AllowDBNull = false
            ' This is the Int32 maximum, so StockName has no practical length limit.
            Me.columnStockName.MaxLength = 2147483647
            Me.columnSPPITestResult.AllowDBNull = false
            Me.columnSPPITestResult.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoAAASPPIHstRow() As BoAAASPPIHstRow
            ' The row comes back detached. Its non-null rules are checked only when it is added
            ' through AddBoAAASPPIHstRow or Rows.Add.
            Return CType(Me.NewRow,BoAAASPPIHstRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow calls this, so every row the table creates is the typed row class, and the
            ' casts in the indexer and event overrides depend on that.
            Return New BoAAASPPIHstRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(BoAAASPPIHstRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so untyped RowChanged handlers see the change before
            ' typed ones. The null check skips building event arguments when no typed handler is
            ' attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.BoAAASPPIHstRowChangedEvent) Is Nothing) Then
                RaiseEvent BoAAASPPIHstRowChanged(Me, New BoAAASPPIHstRowChangeEvent(CType(e.Row,BoAAASPPIHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before the change is committed, so an exception thrown by a handler here
            ' cancels the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.BoAAASPPIHstRowChangingEvent) Is Nothing) Then
                RaiseEvent BoAAASPPIHstRowChanging(Me, New BoAAASPPIHstRowChangeEvent(CType(e.Row,BoAAASPPIHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' After deletion, reading the row's current values throws. Handlers must ask for the
            ' Original version if they need the removed data.
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoAAASPPIHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoAAASPPIHstRowDeleted(Me, New BoAAASPPIHstRowChangeEvent(CType(e.Row,BoAAASPPIHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised while the row is still readable, before its state becomes Deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoAAASPPIHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoAAASPPIHstRowDeleting(Me, New BoAAASPPIHstRowChangeEvent(CType(e.Row,BoAAASPPIHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBoAAASPPIHstRow(ByVal row As BoAAASPPIHstRow)
            ' Rows.Remove deletes and accepts the change at once, so no Deleted row remains for an
            ' adapter to send. Use row.Delete to keep the change pending.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type whose sequence allows any XML Schema elements followed by one
            ' diffgram element. Fixed namespace and tableTypeName attributes let a reader map the
            ' content back to this table class.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A separate dataset instance supplies both the namespace and the full schema, so no
            ' caller state is needed.
            Dim ds As DsProBndBo = New DsProBndBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue sets the maximum occurrences to unbounded.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BoAAASPPIHstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Before adding the dataset schema, it is compared byte for byte with each schema
            ' already registered under the same target namespace. An identical match returns type
            ' without adding a duplicate to xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 so that each candidate schema is written from
                        ' the start and is not appended to the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A difference in length rules out a match without comparing any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from each stream and stops at the first
                            ' mismatch or at the end of s1. For example, with 3 equal bytes
                            ' Position ends at 3, which equals Length, so it is a match. If the
                            ' second bytes differ, Position stops at 2 and the loop moves on to
                            ' the next schema.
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
            ' Reached when the target namespace is not yet in the set or when no registered schema
            ' matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ECLDiminutionReportDataTable
        Inherits TypedTableBase(Of ECLDiminutionReportRow)
        
        ''' <summary>
        ''' Built the same way as the history table: the name is set first, then the columns and
        ''' constraints are created inside BeginInit and EndInit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ECLDiminutionReport"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies table-level settings only. The table keeps the dataset's case sensitivity,
            ' locale and namespace unless the source table overrides them, and it needs
            ' table.DataSet to be set.
            MyBase.New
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The columns come back from the serialized data, and InitVars binds the cached fields
            ' to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As DataColumn
            Get
                ' Each accessor returns the cached column object that the table holds, for use
                ' with row indexers, binding or sorting.
                Return Me.columnHistoryDate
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
        Public ReadOnly Property ParcelIDColumn() As DataColumn
            Get
                Return Me.columnParcelID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As DataColumn
            Get
                Return Me.columnCostFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueFCColumn() As DataColumn
            Get
                Return Me.columnMarketValueFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiminutionColumn() As DataColumn
            Get
                ' Like the other accessors, this returns the column and not a value. A row's
                ' diminution is read with row(DiminutionColumn).
                Return Me.columnDiminution
            End Get
        End Property
        
        
        
        
        
    End Class
    
End Class
End Namespace
