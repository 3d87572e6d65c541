' Defines two nested DataTable classes inside a typed DataSet. One supplies an XML schema type for
' its table, and adds the DataSet's schema to a caller's schema set unless a byte-identical schema
' for that namespace is already there. The other holds a seven-column table keyed by the pair
' qPrefix and qGLMapLib. That table builds its columns and constraints once in InitClass and
' caches the column objects in fields. InitVars binds those fields again whenever the columns come
' from somewhere else, as after deserialization or Clone. Row events from the DataTable base are
' raised again as typed events that carry the row cast to BoAAAGLMapLibraryCalsavoRow.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization


Namespace RS_CALSAVOCash
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable
            Inherits TypedTableBase(Of pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
            
            ''' <summary>
            ''' Builds the complex type that describes this table in XML serialization and makes
            ''' sure xs can resolve the DataSet schema it refers to, without registering the same
            ''' schema twice.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' The type is a sequence of two wildcards plus two fixed attributes, so its
                ' content is described loosely while the attributes say which DataSet namespace
                ' and table type it belongs to.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh DataSet instance is made only to read its Namespace and its serializable
                ' schema; it holds no rows.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' The first wildcard allows zero or any number of XML Schema elements, and Lax
                ' processing validates them only where a matching declaration is known.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard must appear at least once and takes diffgram content, again
                ' validated only laxly.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attribute values pin the namespace and table type name, so a reader of the
                ' schema can map the content back to this table.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema's TargetNamespace decides whether a duplicate check is needed
                ' at all.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for that namespace do the stored schemas have
                ' to be compared, because those schemas may or may not be this one.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Each schema is serialized to bytes so two schema objects can be compared by
                    ' content rather than by reference.
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is written once, and each candidate schema is then
                        ' compared against these same bytes.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is reused for every candidate, so its length is reset before each
                            ' write to drop bytes left from the previous schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different byte lengths can never be equal, so the byte-by-byte scan
                            ' runs only for candidates of the same size.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop advances both streams together and stops at the first
                                ' differing byte or at the end of s1. For example, two 400-byte
                                ' schemas that match fully leave s1.Position at 400; a mismatch at
                                ' the 10th byte leaves it at 10.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already in xs and the type is returned without adding it
                                ' again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or none matched byte for byte.
                ' In the second case another schema with the same target namespace is added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoAAAGLMapLibraryCalsavoDataTable
            Inherits TypedTableBase(Of BoAAAGLMapLibraryCalsavoRow)
            
            ''' <summary>
            ''' Cached column references for the seven columns. InitClass or InitVars sets them, and
            ''' until one of those runs, the typed column properties return Nothing.
            ''' </summary>
            Private columnqGLMapLib As DataColumn
            
            Private columnqPrefix As DataColumn
            
            Private columnGLMapLibDesc As DataColumn
            
            Private columnGLPurpose As DataColumn
            
            Private columnGLType As DataColumn
            
            Private columnControlCode As DataColumn
            
            Private columnCashFlag As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "BoAAAGLMapLibraryCalsavo"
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
                ' owning DataSet's values, so settings the table merely shared with its DataSet
                ' are not fixed on this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names rather than as objects, so two equal
                ' cultures held in different CultureInfo instances count as the same.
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
                ' The base constructor restores columns and rows from the serialized data, and
                ' InitVars then binds the cached fields to the restored columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qGLMapLibColumn() As DataColumn
                Get
                    ' Returns the cached field rather than looking the column up by name, so it
                    ' reflects whatever InitClass or InitVars last assigned.
                    Return Me.columnqGLMapLib
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qPrefixColumn() As DataColumn
                Get
                    Return Me.columnqPrefix
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLMapLibDescColumn() As DataColumn
                Get
                    Return Me.columnGLMapLibDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLPurposeColumn() As DataColumn
                Get
                    Return Me.columnGLPurpose
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLTypeColumn() As DataColumn
                Get
                    Return Me.columnGLType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ControlCodeColumn() As DataColumn
                Get
                    Return Me.columnControlCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashFlagColumn() As DataColumn
                Get
                    Return Me.columnCashFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the collection, including rows marked Deleted that have
                    ' not yet been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAGLMapLibraryCalsavoRow
                Get
                    ' The cast succeeds because NewRowFromBuilder creates only typed rows. An
                    ' index outside 0 to Count minus 1 raises the collection's index exception.
                    Return CType(Me.Rows(index),BoAAAGLMapLibraryCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the base DataTable row events and are raised from the
            ''' OnRow overrides below, each after the base handler has run.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGLMapLibraryCalsavoRowChanging As BoAAAGLMapLibraryCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGLMapLibraryCalsavoRowChanged As BoAAAGLMapLibraryCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGLMapLibraryCalsavoRowDeleting As BoAAAGLMapLibraryCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGLMapLibraryCalsavoRowDeleted As BoAAAGLMapLibraryCalsavoRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoAAAGLMapLibraryCalsavoRow(ByVal row As BoAAAGLMapLibraryCalsavoRow)
                ' The row must come from this table's NewRow and not already belong to a table.
                ' Constraint and null checks run when it is added.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoAAAGLMapLibraryCalsavoRow(ByVal qGLMapLib As String, ByVal qPrefix As String, ByVal GLMapLibDesc As String, ByVal GLPurpose As String, ByVal GLType As String, ByVal ControlCode As String, ByVal CashFlag As Short) As BoAAAGLMapLibraryCalsavoRow
                ' The values array must follow the column order laid down in InitClass: qGLMapLib,
                ' qPrefix, GLMapLibDesc, GLPurpose, GLType, ControlCode, CashFlag.
                Dim rowBoAAAGLMapLibraryCalsavoRow As BoAAAGLMapLibraryCalsavoRow = CType(Me.NewRow,BoAAAGLMapLibraryCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qGLMapLib, qPrefix, GLMapLibDesc, GLPurpose, GLType, ControlCode, CashFlag}
                ' Setting ItemArray on the detached row applies each column's checks, so a string
                ' longer than that column's MaxLength, for example a 7-character qGLMapLib, is
                ' rejected here, before the row is added.
                rowBoAAAGLMapLibraryCalsavoRow.ItemArray = columnValuesArray
                ' Adding enforces the primary key. For example, adding ("A1", "P1", ...) and then
                ' ("A1", "P1", ...) again raises a constraint exception on the second call, while
                ' ("A1", "P2", ...) is accepted.
                Me.Rows.Add(rowBoAAAGLMapLibraryCalsavoRow)
                Return rowBoAAAGLMapLibraryCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqPrefixqGLMapLib(ByVal qPrefix As String, ByVal qGLMapLib As String) As BoAAAGLMapLibraryCalsavoRow
                ' Find matches key values in the primary key's column order, which is qPrefix then
                ' qGLMapLib as declared in Constraint1. It returns Nothing when no row has that
                ' pair.
                Return CType(Me.Rows.Find(New Object() {qPrefix, qGLMapLib}),BoAAAGLMapLibraryCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the structure through CreateInstance but not these cached
                ' fields, so InitVars binds them to the clone's own columns; without it the
                ' clone's typed column properties would return Nothing.
                Dim cln As BoAAAGLMapLibraryCalsavoDataTable = CType(MyBase.Clone,BoAAAGLMapLibraryCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets base operations such as Clone produce this typed table instead of a plain
                ' DataTable.
                Return New BoAAAGLMapLibraryCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name, so a table whose columns are missing or renamed
                ' leaves the matching field Nothing instead of raising an error here.
                Me.columnqGLMapLib = MyBase.Columns("qGLMapLib")
                Me.columnqPrefix = MyBase.Columns("qPrefix")
                Me.columnGLMapLibDesc = MyBase.Columns("GLMapLibDesc")
                Me.columnGLPurpose = MyBase.Columns("GLPurpose")
                Me.columnGLType = MyBase.Columns("GLType")
                Me.columnControlCode = MyBase.Columns("ControlCode")
                Me.columnCashFlag = MyBase.Columns("CashFlag")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added fixes their positions, which the ItemArray
                ' in AddBoAAAGLMapLibraryCalsavoRow relies on.
                Me.columnqGLMapLib = New DataColumn("qGLMapLib", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqGLMapLib)
                Me.columnqPrefix = New DataColumn("qPrefix", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqPrefix)
                Me.columnGLMapLibDesc = New DataColumn("GLMapLibDesc", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnGLMapLibDesc)
                Me.columnGLPurpose = New DataColumn("GLPurpose", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnGLPurpose)
                Me.columnGLType = New DataColumn("GLType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnGLType)
                Me.columnControlCode = New DataColumn("ControlCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnControlCode)
                Me.columnCashFlag = New DataColumn("CashFlag", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCashFlag)
                ' The final True makes this unique constraint the table's primary key over qPrefix
                ' and qGLMapLib, which is what Rows.Find in FindByqPrefixqGLMapLib searches.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqPrefix, Me.columnqGLMapLib}, true))
                ' Every column except ControlCode rejects DBNull, and each string column has a
                ' length cap: 6 for qGLMapLib, 20 for qPrefix, 100 for GLMapLibDesc, 20 for
                ' GLPurpose and 5 for GLType.
                Me.columnqGLMapLib.AllowDBNull = false
                Me.columnqGLMapLib.MaxLength = 6
                Me.columnqPrefix.AllowDBNull = false
                Me.columnqPrefix.MaxLength = 20
                Me.columnGLMapLibDesc.AllowDBNull = false
                Me.columnGLMapLibDesc.MaxLength = 100
                Me.columnGLPurpose.AllowDBNull = false
                Me.columnGLPurpose.MaxLength = 20
                Me.columnGLType.AllowDBNull = false
                Me.columnGLType.MaxLength = 5
                ' ControlCode is the only column left nullable, so it may be DBNull while its
                ' length is still capped at 6.
                Me.columnControlCode.MaxLength = 6
                ' CashFlag is a Short that must have a value, so rows need it set before they are
                ' added.
                Me.columnCashFlag.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoAAAGLMapLibraryCalsavoRow() As BoAAAGLMapLibraryCalsavoRow
                ' Returns a detached row with the table's schema. It is not in Rows until passed
                ' to AddBoAAAGLMapLibraryCalsavoRow.
                Return CType(Me.NewRow,BoAAAGLMapLibraryCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row this table creates is a BoAAAGLMapLibraryCalsavoRow, which the casts in
                ' the indexer and the event handlers rely on.
                Return New BoAAAGLMapLibraryCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class so base code that builds row arrays uses
                ' BoAAAGLMapLibraryCalsavoRow.
                Return GetType(BoAAAGLMapLibraryCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged subscribers are notified
                ' before the typed event.
                MyBase.OnRowChanged(e)
                RaiseEvent BoAAAGLMapLibraryCalsavoRowChanged(Me, New BoAAAGLMapLibraryCalsavoRowChangeEvent(CType(e.Row,BoAAAGLMapLibraryCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Raised before a change is committed. An exception thrown by a subscriber stops
                ' the change.
                MyBase.OnRowChanging(e)
                RaiseEvent BoAAAGLMapLibraryCalsavoRowChanging(Me, New BoAAAGLMapLibraryCalsavoRowChangeEvent(CType(e.Row,BoAAAGLMapLibraryCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time this event is raised, the row is marked Deleted, so reading its
                ' current values can fail.
                MyBase.OnRowDeleted(e)
                RaiseEvent BoAAAGLMapLibraryCalsavoRowDeleted(Me, New BoAAAGLMapLibraryCalsavoRowChangeEvent(CType(e.Row,BoAAAGLMapLibraryCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before deletion while the row's values are still readable.
                MyBase.OnRowDeleting(e)
                RaiseEvent BoAAAGLMapLibraryCalsavoRowDeleting(Me, New BoAAAGLMapLibraryCalsavoRowChangeEvent(CType(e.Row,BoAAAGLMapLibraryCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoAAAGLMapLibraryCalsavoRow(ByVal row As BoAAAGLMapLibraryCalsavoRow)
                ' Unlike Delete, Remove takes the row out of the collection at once, so it is not
                ' kept as a Deleted row to be sent on a later update.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
