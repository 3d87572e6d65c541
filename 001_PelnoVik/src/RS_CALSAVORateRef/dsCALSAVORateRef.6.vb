' Defines part of a typed DataSet with two nested typed tables whose rows, columns and events are
' exposed through strongly typed members instead of plain DataRow and DataColumn. For the first
' table, InitClass builds the five columns and makes qIndexType a unique, non-null primary key,
' and InitVars re-binds the column fields by name after Clone. Its row-event overrides turn each
' base DataTable notification into a typed event carrying the typed row. Its shared
' schema-provider function describes the table for XML serialization and adds the DataSet's own
' schema to the caller's schema set unless an identical copy is already there. The second table
' wires its name and schema in its constructors and offers typed column accessors, a row count, an
' indexer and an add method.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVORateRef
        Inherits DataSet
        
        Partial Public Class aaDORDAVIOIndexTypeCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOIndexTypeCalsavoRow)
            
            ''' <summary>
            ''' The row events below are raised by the matching OnRow overrides further down, and
            ''' only when at least one handler is attached; each carries the row cast to the typed
            ''' row plus the DataRowAction taken from the base notification.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOIndexTypeCalsavoRowChanged As aaDORDAVIOIndexTypeCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOIndexTypeCalsavoRowDeleting As aaDORDAVIOIndexTypeCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOIndexTypeCalsavoRowDeleted As aaDORDAVIOIndexTypeCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from this table's NewRow or NewaaDORDAVIOIndexTypeCalsavoRow;
            ''' Rows.Add throws if the row already belongs to a table, and a qIndexType equal to an
            ''' existing row's raises a ConstraintException because of the unique primary key set up
            ''' in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOIndexTypeCalsavoRow(ByVal row As aaDORDAVIOIndexTypeCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOIndexTypeCalsavoRow(ByVal qIndexType As String, ByVal Description As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal Category As Short) As aaDORDAVIOIndexTypeCalsavoRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds for rows made here.
                Dim rowaaDORDAVIOIndexTypeCalsavoRow As aaDORDAVIOIndexTypeCalsavoRow = CType(Me.NewRow,aaDORDAVIOIndexTypeCalsavoRow)
                ' The array order has to match the column order created in InitClass; for example
                ' ("A1", "Text", someDate, "user", 3) puts "A1" in qIndexType and 3 in Category,
                ' and swapping two arguments would put values in the wrong columns or fail type
                ' conversion.
                Dim columnValuesArray() As Object = New Object() {qIndexType, Description, KeyInDate, KeyInBy, Category}
                ' Values are checked as they are assigned, so a Nothing for any of the non-null
                ' columns or a string longer than its MaxLength (10 for qIndexType, 500 for
                ' Description, 20 for KeyInBy) throws here, before the row is added.
                rowaaDORDAVIOIndexTypeCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIOIndexTypeCalsavoRow)
                Return rowaaDORDAVIOIndexTypeCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqIndexType(ByVal qIndexType As String) As aaDORDAVIOIndexTypeCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qIndexType}),aaDORDAVIOIndexTypeCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base clone copies the schema into a fresh instance obtained from
                ' CreateInstance, but the typed column fields of that instance are not pointed at
                ' its copied columns by that step.
                Dim cln As aaDORDAVIOIndexTypeCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOIndexTypeCalsavoDataTable)
                ' InitVars looks the columns up by name so that the clone's typed accessors refer
                ' to the clone's own columns rather than to none.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New aaDORDAVIOIndexTypeCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqIndexType = MyBase.Columns("qIndexType")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnCategory = MyBase.Columns("Category")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqIndexType = New DataColumn("qIndexType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIndexType)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnCategory = New DataColumn("Category", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCategory)
                ' The final True argument makes this unique constraint the table's primary key,
                ' which is what FindByqIndexType and Rows.Find depend on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqIndexType}, true))
                Me.columnqIndexType.AllowDBNull = false
                Me.columnqIndexType.Unique = true
                Me.columnqIndexType.MaxLength = 10
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                Me.columnCategory.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOIndexTypeCalsavoRow() As aaDORDAVIOIndexTypeCalsavoRow
                ' The new row is detached and has no effect on the table until it is passed to
                ' Rows.Add or AddaaDORDAVIOIndexTypeCalsavoRow.
                Return CType(Me.NewRow,aaDORDAVIOIndexTypeCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow builds its rows through this override, which is why the casts to
                ' aaDORDAVIOIndexTypeCalsavoRow elsewhere succeed.
                Return New aaDORDAVIOIndexTypeCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' The base DataTable uses this type when it builds arrays of rows, for example for
            ''' Select results, so those arrays can hold the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaDORDAVIOIndexTypeCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Checking the backing delegate avoids building an event argument object when
                ' nobody is listening.
                If (Not (Me.aaDORDAVIOIndexTypeCalsavoRowChangedEvent) Is Nothing) Then
                    ' The cast of e.Row is expected to hold because every row in this table is
                    ' created by NewRowFromBuilder.
                    RaiseEvent aaDORDAVIOIndexTypeCalsavoRowChanged(Me, New aaDORDAVIOIndexTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOIndexTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOIndexTypeCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOIndexTypeCalsavoRowChanging(Me, New aaDORDAVIOIndexTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOIndexTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time this runs the row is in the Deleted state, so a handler that reads
                ' its fields must ask for DataRowVersion.Original; reading the current version
                ' throws DeletedRowInaccessibleException.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOIndexTypeCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOIndexTypeCalsavoRowDeleted(Me, New aaDORDAVIOIndexTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOIndexTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Runs before the row is marked deleted, so handlers can still read its current
                ' values, and an exception thrown from a handler propagates out of the Delete call
                ' before the row is marked.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOIndexTypeCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOIndexTypeCalsavoRowDeleting(Me, New aaDORDAVIOIndexTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOIndexTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOIndexTypeCalsavoRow(ByVal row As aaDORDAVIOIndexTypeCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance is created only to read its namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVORateRef = New dsCALSAVORateRef()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOIndexTypeCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas already registered under the same target namespace are candidates
                ' for being an identical copy; if there are none, the code falls through and adds
                ' the schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1 and then compared byte for
                        ' byte against each candidate written into s2.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 so it can be reused for the next candidate
                            ' without leftover bytes from the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length cannot hold the same schema, so the byte
                            ' scan runs only when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' AndAlso stops the reads once s1 is at its end; otherwise both
                                ' streams advance one byte per pass and the loop stops after the
                                ' first differing byte.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' For two 1200-byte streams that match throughout, s1.Position
                                ' reaches 1200 and the type is returned without adding anything;
                                ' if byte 37 differs, Position stops at 38 and the next candidate
                                ' is tried.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams whether the method returns
                        ' early from inside the loop, finishes the loop or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found, so the DataSet schema is added once
                ' here and the same complex type is returned in every case.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexIndexTrnDataTable
            Inherits TypedTableBase(Of LorvoVexIndexTrnRow)
            
            ''' <summary>
            ''' BeginInit and EndInit bracket InitClass so that the columns and constraints it
            ''' builds are completed together at EndInit rather than one at a time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexIndexTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet's values, so values that match the DataSet's are not set
                ' explicitly on this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, so two cultures with the same name count
                ' as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, whether or not they match the
                ' DataSet's.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column accessors return the stored fields as they stand, so they are only as
            ''' current as the last column-binding step after construction, cloning or
            ''' deserialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIndexBenchmarkColumn() As DataColumn
                Get
                    Return Me.columnqIndexBenchmark
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IndicesColumn() As DataColumn
                Get
                    Return Me.columnIndices
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WeightColumn() As DataColumn
                Get
                    Return Me.columnWeight
                End Get
            End Property
            
            ''' <summary>
            ''' Equal to Rows.Count, which also counts rows in the Deleted state until AcceptChanges
            ''' removes them.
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
            ''' Valid indexes run from 0 to Count - 1; any other index makes Rows throw an
            ''' IndexOutOfRangeException, and rows in the Deleted state are returned too.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexIndexTrnRow
                Get
                    Return CType(Me.Rows(index),LorvoVexIndexTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These events mirror the four on the first table, each carrying the typed row and the
            ''' action taken.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexIndexTrnRowChanging As LorvoVexIndexTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexIndexTrnRowChanged As LorvoVexIndexTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexIndexTrnRowDeleting As LorvoVexIndexTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexIndexTrnRowDeleted As LorvoVexIndexTrnRowChangeEventHandler
            
            ''' <summary>
            ''' As with the first table, the row has to be a new row of this table that is not yet
            ''' attached; adding it starts the table's constraint checks and row-change
            ''' notifications.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexIndexTrnRow(ByVal row As LorvoVexIndexTrnRow)
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
