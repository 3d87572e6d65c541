' Defines two strongly typed tables nested in the dsCALSAVOCommon data set. One is keyed by a
' Short data-type code and holds a description, an entry date and an entry user; the other exposes
' holiday, state, country, date and entry columns. In each table the parameterless constructor
' builds the schema through InitClass, and the serialization constructor and Clone rely on columns
' that already exist, with InitVars rebinding the cached column fields to them by name. Rows are
' created through NewRowFromBuilder, so the indexer, the Find wrapper and the typed change events
' can cast every row to the typed row. GetTypedTableSchema builds the XML schema type used when
' the table is serialized, and adds the data set's schema to the caller's set only when no
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization


Namespace RS_CALSAVOEquity
    
    Partial Public Class dsCALSAVOCommon
        Inherits Global.System.Data.DataSet
        
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIODataTypeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIODataTypeCalsavoRow)
            
            ''' <summary>
            ''' Cached column references behind the typed column properties. InitClass sets them
            ''' when a table is built, and InitVars sets them again after a clone or
            ''' deserialization, so they always refer to this instance's own columns.
            ''' </summary>
            Private columnqDataType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' InitClass makes this column non-null and limits it to 50 characters.
            ''' </summary>
            Private columnDataTypeDesc As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' InitClass makes this column non-null and limits it to 20 characters.
            ''' </summary>
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Builds a new, empty table with the fixed name and the four columns.
                MyBase.New
                Me.TableName = "aaDORDAVIODataTypeCalsavo"
                ' InitClass runs between BeginInit and EndInit, so the table is flagged as
                ' initializing while its columns and key constraint are set up.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies only table-level settings from an existing table, not its columns or
                ' rows. table.DataSet must not be Nothing, because each comparison below reads
                ' from it.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' differs from its data set, so values the source inherited stay inherited here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by name, so two distinct culture objects for the same
                ' culture count as equal and nothing is copied.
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
                ' The base constructor restores columns, rows and constraints from the serialized
                ' data. InitVars then binds the cached fields; without it every column property
                ' would return Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties return the cached fields, so they reflect the latest InitClass
            ''' or InitVars call. After Clone they refer to the clone's columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDataTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqDataType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DataTypeDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDataTypeDesc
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
            
            ''' <summary>
            ''' Rows.Count includes rows marked Deleted that have not yet been accepted, so this can
            ''' exceed the number of live rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIODataTypeCalsavoRow
                Get
                    ' An index outside 0 to Count - 1 throws. The cast holds because
                    ' NewRowFromBuilder makes every row created by this table an
                    ' aaDORDAVIODataTypeCalsavoRow.
                    Return CType(Me.Rows(index),aaDORDAVIODataTypeCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events. The OnRow overrides below raise them
            ''' after the base handlers have run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIODataTypeCalsavoRowChanging As aaDORDAVIODataTypeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIODataTypeCalsavoRowChanged As aaDORDAVIODataTypeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIODataTypeCalsavoRowDeleting As aaDORDAVIODataTypeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIODataTypeCalsavoRowDeleted As aaDORDAVIODataTypeCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIODataTypeCalsavoRow(ByVal row As aaDORDAVIODataTypeCalsavoRow)
                ' The row must be a detached row from this table's NewaaDORDAVIODataTypeCalsavoRow. Key,
                ' null and length rules are enforced when it is added.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIODataTypeCalsavoRow(ByVal qDataType As Short, ByVal DataTypeDesc As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIODataTypeCalsavoRow
                ' NewRow goes through NewRowFromBuilder, so the cast holds. The row stays detached
                ' until Rows.Add.
                Dim rowaaDORDAVIODataTypeCalsavoRow As aaDORDAVIODataTypeCalsavoRow = CType(Me.NewRow,aaDORDAVIODataTypeCalsavoRow)
                ' Values are placed by position in the column order InitClass creates: qDataType,
                ' DataTypeDesc, KeyInDate, KeyInBy. If InitClass reorders the columns, this array
                ' must change too.
                Dim columnValuesArray() As Object = New Object() {qDataType, DataTypeDesc, KeyInDate, KeyInBy}
                rowaaDORDAVIODataTypeCalsavoRow.ItemArray = columnValuesArray
                ' A qDataType that is already in the table makes Rows.Add throw a
                ' ConstraintException, and the row is not added.
                Me.Rows.Add(rowaaDORDAVIODataTypeCalsavoRow)
                Return rowaaDORDAVIODataTypeCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqDataType(ByVal qDataType As Short) As aaDORDAVIODataTypeCalsavoRow
                ' Rows.Find searches the primary key, which InitClass sets to qDataType. It
                ' returns Nothing when no row matches; for example, a table holding only codes 1
                ' and 2 gives Nothing for FindByqDataType(3).
                Return CType(Me.Rows.Find(New Object() {qDataType}),aaDORDAVIODataTypeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema, but no rows, into a new typed instance made by
                ' CreateInstance. InitVars then rebinds the cached fields by name to the columns
                ' the clone actually holds.
                Dim cln As aaDORDAVIODataTypeCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIODataTypeCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this whenever it needs a new table of the same kind, for
                ' example in Clone, so copies stay typed.
                Return New aaDORDAVIODataTypeCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookup is by column name, and a name that is not found returns Nothing. Renaming
                ' a column in InitClass without changing it here would leave its property Nothing
                ' after a clone or deserialization.
                Me.columnqDataType = MyBase.Columns("qDataType")
                Me.columnDataTypeDesc = MyBase.Columns("DataTypeDesc")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order that the value array in
                ' AddaaDORDAVIODataTypeCalsavoRow assumes.
                Me.columnqDataType = New Global.System.Data.DataColumn("qDataType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqDataType)
                Me.columnDataTypeDesc = New Global.System.Data.DataColumn("DataTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDataTypeDesc)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True marks this unique constraint as the primary key, which is what
                ' lets Rows.Find in FindByqDataType search by qDataType.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqDataType}, true))
                Me.columnqDataType.AllowDBNull = false
                Me.columnqDataType.Unique = true
                ' All four columns reject DBNull, so a row needs every value set before it can be
                ' added.
                Me.columnDataTypeDesc.AllowDBNull = false
                ' Strings longer than these limits (50 for the description, 20 for the entry user)
                ' are rejected with an exception.
                Me.columnDataTypeDesc.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIODataTypeCalsavoRow() As aaDORDAVIODataTypeCalsavoRow
                ' Returns a detached typed row. The caller must fill all four columns before
                ' passing it to AddaaDORDAVIODataTypeCalsavoRow, since none of them accepts
                ' DBNull.
                Return CType(Me.NewRow,aaDORDAVIODataTypeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row this table creates, including rows loaded from data, is built here as
                ' the typed row, which keeps the casts elsewhere valid.
                Return New aaDORDAVIODataTypeCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type this table uses.
                Return GetType(aaDORDAVIODataTypeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, then the typed event. The event argument wraps the
                ' same row, cast to the typed row, together with the original action.
                MyBase.OnRowChanged(e)
                ' This is the hidden backing field of the Changed event. It is Nothing while no
                ' handler is attached, and then no event object is created.
                If (Not (Me.aaDORDAVIODataTypeCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIODataTypeCalsavoRowChanged(Me, New aaDORDAVIODataTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIODataTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is committed, after the base Changing handlers. A
                ' handler that throws here stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIODataTypeCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIODataTypeCalsavoRowChanging(Me, New aaDORDAVIODataTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIODataTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same pattern for deletions: base handler first, then the typed Deleted event,
                ' only when it has subscribers.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIODataTypeCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIODataTypeCalsavoRowDeleted(Me, New aaDORDAVIODataTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIODataTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the row is marked deleted. As with Changing, an exception from a
                ' handler stops the delete.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIODataTypeCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIODataTypeCalsavoRowDeleting(Me, New aaDORDAVIODataTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIODataTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIODataTypeCalsavoRow(ByVal row As aaDORDAVIODataTypeCalsavoRow)
                ' Rows.Remove detaches the row completely, unlike Delete, so no deleted row is
                ' left for a later update to act on. It throws if the row is not in this table.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that stands for this table in the XML schema: a sequence
                ' of any elements plus two fixed attributes. The attributes name the data set
                ' namespace and the table type, so the reader can map the XML back to this class.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new data set is created only to read its namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace.
                ' Decimal.MaxValue is how an unbounded maximum is expressed.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which carries the row data.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIODataTypeCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A duplicate check is needed only when the set already holds schemas for this
                ' target namespace. Otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The data set schema is written to s1 once. Each candidate schema is
                        ' written to s2 after s2 is truncated, so old bytes never leak into the
                        ' comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only schemas of equal byte length are compared byte by byte. For
                            ' example, a 1200-byte schema against an 1180-byte candidate is
                            ' skipped at once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first differing byte or at the end of s1.
                                ' Each ReadByte call advances both streams together.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. An identical
                                ' schema is already in the set, so the method returns without
                                ' adding another copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the set holds nothing for this namespace or no candidate matched
                ' byte for byte. The data set schema is added so the returned type can be
                ' resolved.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOHolidayCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOHolidayCalsavoRow)
            
            ''' <summary>
            ''' Builds a new, empty holiday table with its fixed name. InitClass runs inside
            ''' BeginInit and EndInit, as in the data-type table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOHolidayCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table from serialized data, and InitVars then
                ' rebinds the cached column fields that the properties below return.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties return cached fields, so they are only as current as the
            ''' latest InitClass or InitVars call on this instance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qHolidayCodeIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqHolidayCodeID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HolidayDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHolidayDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStateIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStateID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HolidayDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHolidayDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCountryID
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
            
            ''' <summary>
            ''' Includes rows marked Deleted that have not been accepted, exactly as in the
            ''' data-type table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOHolidayCalsavoRow
                Get
                    ' An index outside 0 to Count - 1 throws. The cast assumes every row in this
                    ' table is an aaDORDAVIOHolidayCalsavoRow.
                    Return CType(Me.Rows(index),aaDORDAVIOHolidayCalsavoRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
