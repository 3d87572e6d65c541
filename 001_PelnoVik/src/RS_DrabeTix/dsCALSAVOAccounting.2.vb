' Holds part of a strongly typed DataSet with two tables: report groups, keyed by a unique ID of
' at most 10 characters, and payment modes, each row also carrying a description, a key-in date
' and a key-in user. The grouping table creates its columns once in InitClass, and InitVars
' re-binds the column fields by name after a clone, so the two name lists must stay in step. Rows
' join a table through the base Rows collection. Change and delete notifications are re-raised as
' typed events carrying the typed row. GetTypedTableSchema supplies the XML schema used when a
' table is serialized on its own, and it adds the DataSet schema to the caller's set only when no
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_DrabeTix
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet
    
    Partial Public Class aaDORDAVIOFinGroupingCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOFinGroupingCalsavoRow)
        
        ''' <summary>
        ''' Raised from OnRowChanging before a change is committed, and only when at least one
        ''' handler is attached, so nothing is allocated when nobody listens.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFinGroupingCalsavoRowChanging As aaDORDAVIOFinGroupingCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFinGroupingCalsavoRowChanged As aaDORDAVIOFinGroupingCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFinGroupingCalsavoRowDeleting As aaDORDAVIOFinGroupingCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFinGroupingCalsavoRowDeleted As aaDORDAVIOFinGroupingCalsavoRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOFinGroupingCalsavoRow(ByVal row As aaDORDAVIOFinGroupingCalsavoRow)
            ' Add fails if the row already belongs to a table, or if its qRptGrpID is null or
            ' equals an existing key, because of the constraints set in InitClass.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOFinGroupingCalsavoRow(ByVal qRptGrpID As String, ByVal RptGrpDesc As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal IslamDesc As String) As aaDORDAVIOFinGroupingCalsavoRow
            Dim rowaaDORDAVIOFinGroupingCalsavoRow As aaDORDAVIOFinGroupingCalsavoRow = CType(Me.NewRow,aaDORDAVIOFinGroupingCalsavoRow)
            ' Values are assigned by position, in the column order fixed by the Columns.Add calls
            ' in InitClass, so reordering those columns would put values into the wrong fields or
            ' fail on the Date column.
            Dim columnValuesArray() As Object = New Object() {qRptGrpID, RptGrpDesc, KeyInDate, KeyInBy, IslamDesc}
            ' Assigning ItemArray checks each value against its column: for example, an
            ' 11-character qRptGrpID exceeds MaxLength 10 and throws before the row is added.
            rowaaDORDAVIOFinGroupingCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIOFinGroupingCalsavoRow)
            Return rowaaDORDAVIOFinGroupingCalsavoRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqRptGrpID(ByVal qRptGrpID As String) As aaDORDAVIOFinGroupingCalsavoRow
            ' Find works only because InitClass makes qRptGrpID the primary key. It returns
            ' Nothing when no row has that key.
            Return CType(Me.Rows.Find(New Object() {qRptGrpID}),aaDORDAVIOFinGroupingCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into a new instance made by CreateInstance, but the
            ' typed column fields of the copy stay unset until InitVars binds them by name.
            Dim cln As aaDORDAVIOFinGroupingCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOFinGroupingCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this when cloning or copying, so copies keep this typed class
            ' instead of a plain DataTable.
            Return New aaDORDAVIOFinGroupingCalsavoDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The string indexer returns Nothing for an unknown name rather than throwing, so a
            ' column renamed only in InitClass would leave its field Nothing here without any
            ' error.
            Me.columnqRptGrpID = MyBase.Columns("qRptGrpID")
            Me.columnRptGrpDesc = MyBase.Columns("RptGrpDesc")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnIslamDesc = MyBase.Columns("IslamDesc")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these Columns.Add calls fixes the column positions that
            ' AddaaDORDAVIOFinGroupingCalsavoRow relies on when it fills ItemArray.
            Me.columnqRptGrpID = New DataColumn("qRptGrpID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRptGrpID)
            Me.columnRptGrpDesc = New DataColumn("RptGrpDesc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRptGrpDesc)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnIslamDesc = New DataColumn("IslamDesc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslamDesc)
            ' The last argument, True, makes this constraint the table's PrimaryKey, which
            ' FindByqRptGrpID needs.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqRptGrpID}, true))
            Me.columnqRptGrpID.AllowDBNull = false
            Me.columnqRptGrpID.Unique = true
            ' MaxLength is enforced whenever a value is set, so longer strings are rejected rather
            ' than truncated.
            Me.columnqRptGrpID.MaxLength = 10
            Me.columnRptGrpDesc.AllowDBNull = false
            Me.columnRptGrpDesc.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnIslamDesc.AllowDBNull = false
            Me.columnIslamDesc.MaxLength = 50
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOFinGroupingCalsavoRow() As aaDORDAVIOFinGroupingCalsavoRow
            ' The new row has the table's schema but stays detached until it is passed to
            ' AddaaDORDAVIOFinGroupingCalsavoRow.
            Return CType(Me.NewRow,aaDORDAVIOFinGroupingCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow goes through this override, so every row the table creates is the typed row
            ' class.
            Return New aaDORDAVIOFinGroupingCalsavoRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class to use when it builds typed row arrays.
            Return GetType(aaDORDAVIOFinGroupingCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call runs first, so handlers on the untyped RowChanged event fire before
            ' the typed event below.
            MyBase.OnRowChanged(e)
            ' Checking the event's backing delegate skips building the typed event arguments when
            ' there are no handlers.
            If (Not (Me.aaDORDAVIOFinGroupingCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFinGroupingCalsavoRowChanged(Me, New aaDORDAVIOFinGroupingCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGroupingCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOFinGroupingCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFinGroupingCalsavoRowChanging(Me, New aaDORDAVIOFinGroupingCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGroupingCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOFinGroupingCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFinGroupingCalsavoRowDeleted(Me, New aaDORDAVIOFinGroupingCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGroupingCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOFinGroupingCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFinGroupingCalsavoRowDeleting(Me, New aaDORDAVIOFinGroupingCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGroupingCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOFinGroupingCalsavoRow(ByVal row As aaDORDAVIOFinGroupingCalsavoRow)
            ' Rows.Remove takes the row out of the table at once. Unlike Delete, it leaves no row
            ' in the Deleted state to carry a deletion into a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is created only to read its namespace and its serializable
            ' schema.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            ' This first wildcard accepts any number of elements from the XML Schema namespace,
            ' leaving room for an inline schema.
            Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one element from the diffgram namespace,
            ' because MaxOccurs keeps its default of 1. That element carries the row data.
            Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' These fixed attributes record the DataSet namespace and the table type name, so a
            ' reader can map the XML back to this typed table.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOFinGroupingCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only a schema set that already has this target namespace needs checking for a
            ' duplicate. Otherwise the schema is simply added below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try 
                    Dim schema As Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once to s1. Each candidate schema is then
                    ' written to s2 so the two can be compared byte by byte.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                        ' s2 is emptied for every candidate, so an earlier, longer schema cannot
                        ' leave bytes behind.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot be identical, so the byte loop runs
                        ' only when the lengths match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams move forward together while their bytes agree. The loop
                            ' stops at the first mismatch or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the set already
                            ' holds this schema and the type is returned without adding it again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' return when a match is found.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when no identical schema was found, so the DataSet schema is added
            ' to the caller's set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOPaymentModeCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOPaymentModeCalsavoRow)
        
        ''' <summary>
        ''' The column fields are cached so the Column properties and typed row accessors avoid a
        ''' lookup by name each time. The deserializing constructor fills them through InitVars.
        ''' </summary>
        Private columnqPaymentModeID As DataColumn
        
        Private columnPaymentModeDesc As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before the columns are built. BeginInit and EndInit bracket
            ' InitClass so the table settles its initialization only once the whole schema is in
            ' place.
            Me.TableName = "aaDORDAVIOPaymentModeCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Only table-level settings are copied here, not columns or rows. The constructor
            ' reads table.DataSet, so the source table must belong to a DataSet.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' DataSet's value. Otherwise this table keeps following whatever DataSet it joins.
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
        Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows from serialized state. InitVars
            ' then re-binds the typed column fields to the restored columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qPaymentModeIDColumn() As DataColumn
            Get
                Return Me.columnqPaymentModeID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentModeDescColumn() As DataColumn
            Get
                Return Me.columnPaymentModeDesc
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
                ' Rows.Count includes rows marked Deleted that have not yet been accepted, so it
                ' can be higher than the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOPaymentModeCalsavoRow
            Get
                ' An index outside 0 to Count minus 1 fails in the Rows collection before the cast
                ' runs.
                Return CType(Me.Rows(index),aaDORDAVIOPaymentModeCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These events follow the same pattern as the grouping table's: they are raised only when
        ''' a handler is attached, and they carry the typed row and the change action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOPaymentModeCalsavoRowChanging As aaDORDAVIOPaymentModeCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOPaymentModeCalsavoRowChanged As aaDORDAVIOPaymentModeCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
