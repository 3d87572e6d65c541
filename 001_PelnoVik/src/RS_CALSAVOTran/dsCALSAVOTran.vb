' Defines a typed DataSet holding two tables: assignments of fund codes to fund groups, keyed by
' the pair of codes, and fund types, keyed by a Short code. Each typed table wraps DataTable. The
' base NewRow calls NewRowFromBuilder, so every row a table creates is its typed row class. The
' Add overloads write values into ItemArray in column order, the Find methods look rows up by
' primary key, and the On* overrides pass the base row events on as typed events. Column fields
' are set by InitClass when a table is built, and InitVars sets them again after Clone or
' deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOFundGrpAssignCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFundGrpAssignCalsavoRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row is still present, so handlers can still read the
        ''' row's values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFundGrpAssignCalsavoRowDeleting As aaDORDAVIOFundGrpAssignCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFundGrpAssignCalsavoRowDeleted As aaDORDAVIOFundGrpAssignCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewaaDORDAVIOFundGrpAssignCalsavoRow on this table.
        ''' DataRowCollection.Add rejects a row that already belongs to another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOFundGrpAssignCalsavoRow(ByVal row As aaDORDAVIOFundGrpAssignCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOFundGrpAssignCalsavoRow(ByVal qFundGrpCode As String, ByVal parentaaDORDAVIOFundCalsavoRowByFundCode1 As aaDORDAVIOFundCalsavoRow, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOFundGrpAssignCalsavoRow
            ' The new row is detached and holds column defaults until ItemArray is set and the row
            ' is added.
            Dim rowaaDORDAVIOFundGrpAssignCalsavoRow As aaDORDAVIOFundGrpAssignCalsavoRow = CType(Me.NewRow,aaDORDAVIOFundGrpAssignCalsavoRow)
            ' Slot order must match the column order built in InitClass: group code, fund code,
            ' KeyInDate, KeyInBy. The fund code starts as Nothing and is filled only from a parent
            ' row.
            Dim columnValuesArray() As Object = New Object() {qFundGrpCode, Nothing, KeyInDate, KeyInBy}
            If (Not (parentaaDORDAVIOFundCalsavoRowByFundCode1) Is Nothing) Then
                ' The fund code is taken from the parent row's first column. If no parent is
                ' passed, the slot stays Nothing and ItemArray leaves that column unset. Because
                ' qFundCode disallows nulls, Rows.Add then rejects the row.
                columnValuesArray(1) = parentaaDORDAVIOFundCalsavoRowByFundCode1(0)
            End If
            rowaaDORDAVIOFundGrpAssignCalsavoRow.ItemArray = columnValuesArray
            ' Add enforces the table's rules. A code longer than 15 characters, a missing required
            ' value, or a group and fund pair already in the table makes the call throw, and no
            ' row is added.
            Me.Rows.Add(rowaaDORDAVIOFundGrpAssignCalsavoRow)
            Return rowaaDORDAVIOFundGrpAssignCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundGrpCodeqFundCode(ByVal qFundGrpCode As String, ByVal qFundCode As String) As aaDORDAVIOFundGrpAssignCalsavoRow
            ' Key values must be given in the constraint's column order, group code first and then
            ' fund code. Rows.Find returns Nothing when no row matches. Example: ("G1","F9") finds
            ' only the row whose group is G1 and whose fund is F9.
            Return CType(Me.Rows.Find(New Object() {qFundGrpCode, qFundCode}),aaDORDAVIOFundGrpAssignCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into an instance made by CreateInstance. InitVars
            ' then points the column fields at the clone's own columns; without it they would
            ' still refer to the original table's columns.
            Dim cln As aaDORDAVIOFundGrpAssignCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOFundGrpAssignCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base operations such as Clone and Copy produce this typed class instead of a
            ' plain DataTable.
            Return New aaDORDAVIOFundGrpAssignCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, so these names must match those used in InitClass. An
            ' unknown name leaves the field Nothing.
            Me.columnqFundGrpCode = MyBase.Columns("qFundGrpCode")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the order that ItemArray and the Add overload rely on.
            Me.columnqFundGrpCode = New Global.System.Data.DataColumn("qFundGrpCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundGrpCode)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The True argument makes this constraint the primary key on (qFundGrpCode,
            ' qFundCode). That is what allows Rows.Find to work and what rejects duplicate pairs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundGrpCode, Me.columnqFundCode}, true))
            Me.columnqFundGrpCode.AllowDBNull = false
            ' DataTable rejects a longer string with an exception when the value is set. The same
            ' limit applies to qFundCode and KeyInBy below.
            Me.columnqFundGrpCode.MaxLength = 15
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOFundGrpAssignCalsavoRow() As aaDORDAVIOFundGrpAssignCalsavoRow
            ' Returns a detached row with default values. The caller fills it and then passes it
            ' to AddaaDORDAVIOFundGrpAssignCalsavoRow.
            Return CType(Me.NewRow,aaDORDAVIOFundGrpAssignCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by the base NewRow. This is what makes the typed casts in this class succeed
            ' for rows the table creates itself.
            Return New aaDORDAVIOFundGrpAssignCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type to use when it builds arrays of rows.
            Return GetType(aaDORDAVIOFundGrpAssignCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base event runs first, then the typed event. The typed event is raised only when
            ' a handler is attached, so no event object is allocated otherwise.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOFundGrpAssignCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFundGrpAssignCalsavoRowChanged(Me, New aaDORDAVIOFundGrpAssignCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFundGrpAssignCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is committed, so handlers see the row while the change is
            ' still pending.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOFundGrpAssignCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFundGrpAssignCalsavoRowChanging(Me, New aaDORDAVIOFundGrpAssignCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFundGrpAssignCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after deletion, when the row's current values can no longer be read.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOFundGrpAssignCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFundGrpAssignCalsavoRowDeleted(Me, New aaDORDAVIOFundGrpAssignCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFundGrpAssignCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Mirrors OnRowChanging for deletion: the typed Deleting event fires before the row is
            ' marked deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOFundGrpAssignCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFundGrpAssignCalsavoRowDeleting(Me, New aaDORDAVIOFundGrpAssignCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFundGrpAssignCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOFundGrpAssignCalsavoRow(ByVal row As aaDORDAVIOFundGrpAssignCalsavoRow)
            ' Rows.Remove deletes the row and then accepts that change. The row is gone at once
            ' and is not kept as a pending delete for a later update, unlike calling Delete on the
            ' row.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML type returned for this table during XML serialization. The type
            ' declares any number of elements from the XML Schema namespace, followed by one
            ' required diffgram element.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOTran = New dsCALSAVOTran()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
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
            ' Fixed attributes record the DataSet's namespace and this table's type name in the
            ' type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOFundGrpAssignCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The whole DataSet schema must be present in the shared set once. The code below
            ' avoids adding a second copy when it is already there.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Contains checks only the target namespace, and several schemas can share one
            ' namespace. So each schema in that namespace is compared byte for byte below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet's schema is serialized once into s1. Each candidate schema is
                    ' written into s2, after clearing s2 with SetLength(0).
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot be identical, so only equal-length
                        ' candidates are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first differing byte or
                            ' at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. The schema is
                            ' already in the set, so the type is returned without adding it again.
                            ' Example: when a second table's provider runs against the same set,
                            ' it finds the copy added by the first and skips the Add.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early Return inside the loop, so both
                    ' memory streams are closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or when no schema in it matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOFundTypeCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFundTypeCalsavoRow)
        
        ''' <summary>
        ''' Column fields are set when the table is built. They are read through the matching Column
        ''' properties, so the table's columns can be used without a name lookup.
        ''' </summary>
        Private columnqFundType As Global.System.Data.DataColumn
        
        Private columnFundTypeDesc As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOFundTypeCalsavo"
            ' BeginInit and EndInit bracket the column setup, so the table's schema is completed
            ' as one unit.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Creates a typed table that copies another table's settings; no columns or rows are
            ' copied here. The source table must belong to a DataSet, because its DataSet's values
            ' are read below.
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table
            ' overrides its DataSet. Otherwise the new table keeps inheriting these values from
            ' whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than as objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Deserialization constructor. The base restores the columns, and InitVars then sets
            ' the column fields again, since they are not part of the serialized data.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundTypeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundTypeDesc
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked deleted but not yet
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFundTypeCalsavoRow
            Get
                ' Indexes by position in Rows. An out-of-range index throws from DataRowCollection
                ' rather than returning Nothing.
                Return CType(Me.Rows(index),aaDORDAVIOFundTypeCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from the row-change override before the change is committed, and only when a
        ''' handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFundTypeCalsavoRowChanging As aaDORDAVIOFundTypeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFundTypeCalsavoRowChanged As aaDORDAVIOFundTypeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFundTypeCalsavoRowDeleting As aaDORDAVIOFundTypeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFundTypeCalsavoRowDeleted As aaDORDAVIOFundTypeCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from this table's NewRow. Adding a row that belongs to another table
        ''' is rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOFundTypeCalsavoRow(ByVal row As aaDORDAVIOFundTypeCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOFundTypeCalsavoRow(ByVal qFundType As Short, ByVal FundTypeDesc As String, ByVal KeyInBy As String, ByVal KeyInDate As Date) As aaDORDAVIOFundTypeCalsavoRow
            Dim rowaaDORDAVIOFundTypeCalsavoRow As aaDORDAVIOFundTypeCalsavoRow = CType(Me.NewRow,aaDORDAVIOFundTypeCalsavoRow)
            ' Values go into ItemArray by position, so their order must match the table's column
            ' order. Here KeyInBy comes before KeyInDate, the reverse of the group-assignment
            ' table's Add overload.
            Dim columnValuesArray() As Object = New Object() {qFundType, FundTypeDesc, KeyInBy, KeyInDate}
            rowaaDORDAVIOFundTypeCalsavoRow.ItemArray = columnValuesArray
            ' Rows.Add enforces the table's constraints. If it throws, the row stays detached and
            ' the table is unchanged.
            Me.Rows.Add(rowaaDORDAVIOFundTypeCalsavoRow)
            Return rowaaDORDAVIOFundTypeCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundType(ByVal qFundType As Short) As aaDORDAVIOFundTypeCalsavoRow
            ' Searches the primary key with a single value. It returns Nothing when no row has
            ' that fund type.
            Return CType(Me.Rows.Find(New Object() {qFundType}),aaDORDAVIOFundTypeCalsavoRow)
        End Function
        
    End Class
    
End Class
End Namespace
