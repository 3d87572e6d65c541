' Defines typed tables nested in the DsProAgyBo typed DataSet. The first table holds rows with two
' string key columns, qAgentCode and qComAssetClass, plus KeyInDate and KeyInBy, with a composite
' primary key over the two key columns. It adds, finds and removes typed rows, re-raises the base
' DataTable row events as typed events, and publishes an XML schema for serialization that adds
' the dataset schema to a schema set at most once. The second table has its own constructors,
' column accessors, a count, a typed indexer and typed events. Column fields are filled by
' InitClass when a table is built, and by InitVars after cloning or deserialization, before any
' accessor is used.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_QUAMEFEN
    
    Partial Public Class DsProAgyBo
        Inherits DataSet
        
        Partial Public Class _AgentAssetClassCalsavoDataTable
            Inherits TypedTableBase(Of _AgentAssetClassCalsavoRow)
            
            ''' <summary>
            ''' The four typed events are raised from the OnRow overrides below, after the matching
            ''' untyped DataTable event, and carry the typed row and its DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentAssetClassCalsavoRowChanging As _AgentAssetClassCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentAssetClassCalsavoRowChanged As _AgentAssetClassCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentAssetClassCalsavoRowDeleting As _AgentAssetClassCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentAssetClassCalsavoRowDeleted As _AgentAssetClassCalsavoRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_AgentAssetClassCalsavoRow(ByVal row As _AgentAssetClassCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_AgentAssetClassCalsavoRow(ByVal qAgentCode As String, ByVal qComAssetClass As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _AgentAssetClassCalsavoRow
                ' The row comes from the base NewRow, which calls NewRowFromBuilder, so the cast
                ' to the typed row holds.
                Dim row_AgentAssetClassCalsavoRow As _AgentAssetClassCalsavoRow = CType(Me.NewRow,_AgentAssetClassCalsavoRow)
                ' Values map by position onto the column order that InitClass fixes: qAgentCode,
                ' qComAssetClass, KeyInDate, KeyInBy. Reordering the columns there would silently
                ' shift these values. For example, ("A1", "EQ", date, "u") gives key (A1, EQ).
                Dim columnValuesArray() As Object = New Object() {qAgentCode, qComAssetClass, KeyInDate, KeyInBy}
                ' The values are set while the row is still detached. Constraint checks against
                ' other rows happen only when the next line adds it.
                row_AgentAssetClassCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_AgentAssetClassCalsavoRow)
                Return row_AgentAssetClassCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqAgentCodeqComAssetClass(ByVal qAgentCode As String, ByVal qComAssetClass As String) As _AgentAssetClassCalsavoRow
                ' Rows.Find searches the primary key that Constraint1 sets, and the array must
                ' list the values in key order (qAgentCode, then qComAssetClass). When no row
                ' matches, Find returns Nothing and the cast passes Nothing through, so callers
                ' must test the result.
                Return CType(Me.Rows.Find(New Object() {qAgentCode, qComAssetClass}),_AgentAssetClassCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a fresh instance made by CreateInstance.
                ' That copy's column fields are still unset, so InitVars rebinds them by name.
                ' Without it, the column properties of the clone would return Nothing.
                Dim cln As _AgentAssetClassCalsavoDataTable = CType(MyBase.Clone,_AgentAssetClassCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this when it needs a new empty instance, such as in Clone,
                ' so the result keeps the typed class.
                Return New _AgentAssetClassCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The lookups are by column name and must match the names used in InitClass. A
                ' name that is not found leaves the field Nothing.
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnqComAssetClass = MyBase.Columns("qComAssetClass")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns.Add order sets the ordinal positions that the ItemArray in
                ' Add_AgentAssetClassCalsavoRow depends on.
                Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnqComAssetClass = New DataColumn("qComAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqComAssetClass)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The last argument, True, makes this unique constraint the table's PrimaryKey.
                ' Find relies on that key, and it rejects a second row with the same qAgentCode
                ' and qComAssetClass pair.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqAgentCode, Me.columnqComAssetClass}, true))
                Me.columnqAgentCode.AllowDBNull = false
                ' Assigning a string longer than MaxLength to a column throws an
                ' ArgumentException. The limits are 15 characters for qAgentCode, 10 for
                ' qComAssetClass and 50 for KeyInBy.
                Me.columnqAgentCode.MaxLength = 15
                Me.columnqComAssetClass.AllowDBNull = false
                Me.columnqComAssetClass.MaxLength = 10
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_AgentAssetClassCalsavoRow() As _AgentAssetClassCalsavoRow
                ' The new row is detached. Null, length and key checks on the whole row apply only
                ' once it is added with Add_AgentAssetClassCalsavoRow.
                Return CType(Me.NewRow,_AgentAssetClassCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row the base class creates goes through this method. That is why the casts
                ' to _AgentAssetClassCalsavoRow elsewhere in the table hold.
                Return New _AgentAssetClassCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base class uses this type when it builds typed row arrays.
                Return GetType(_AgentAssetClassCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so untyped RowChanged subscribers run before typed
                ' ones. The Nothing test on the event's backing field skips building event args
                ' when no typed handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me._AgentAssetClassCalsavoRowChangedEvent) Is Nothing) Then
                    ' The cast holds because NewRowFromBuilder makes every row in this table a
                    ' _AgentAssetClassCalsavoRow.
                    RaiseEvent _AgentAssetClassCalsavoRowChanged(Me, New _AgentAssetClassCalsavoRowChangeEvent(CType(e.Row,_AgentAssetClassCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' This runs before the change is committed, so the typed handler sees the row as
                ' it is during the pending change.
                MyBase.OnRowChanging(e)
                If (Not (Me._AgentAssetClassCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent _AgentAssetClassCalsavoRowChanging(Me, New _AgentAssetClassCalsavoRowChangeEvent(CType(e.Row,_AgentAssetClassCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By this point the row is in the Deleted state. Reading its current values in a
                ' handler throws a DeletedRowInaccessibleException, although the original version
                ' is still readable.
                MyBase.OnRowDeleted(e)
                If (Not (Me._AgentAssetClassCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _AgentAssetClassCalsavoRowDeleted(Me, New _AgentAssetClassCalsavoRowChangeEvent(CType(e.Row,_AgentAssetClassCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' This is raised before the row is marked deleted, so handlers can still read its
                ' current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me._AgentAssetClassCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _AgentAssetClassCalsavoRowDeleting(Me, New _AgentAssetClassCalsavoRowChangeEvent(CType(e.Row,_AgentAssetClassCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_AgentAssetClassCalsavoRow(ByVal row As _AgentAssetClassCalsavoRow)
                ' Rows.Remove deletes the row and accepts the change at once. No pending deletion
                ' is left behind for a later update to the data source.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The XmlSchemaProvider attribute names this method as the schema hook. The
                ' returned type describes a table as any XML Schema elements, then one diffgram
                ' element, with fixed namespace and tableTypeName attributes.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A temporary dataset is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' Zero to unbounded inline schema elements may come first, while exactly one
                ' diffgram element is required after them.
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
                attribute2.FixedValue = "_AgentAssetClassCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set already holds schemas for this target namespace, each one is written
                ' out and compared byte for byte with this dataset's schema. An identical one
                ' means the schema is already registered, so the type is returned without adding a
                ' duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' The second stream is reused for each candidate schema, so it is
                            ' emptied before every write.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only schemas of the same serialized length can match, which skips
                            ' the byte loop for the rest.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first differing byte or at the end of the
                                ' stream. For two 1200-byte schemas that are equal throughout,
                                ' Position reaches 1200 and the match returns. If they differ at
                                ' byte 40, Position stops at 41 and the next schema is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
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
                ' This is reached when the namespace is absent from the set or no stored schema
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
        Partial Public Class _AgentOthCodeMapCalsavoDataTable
            Inherits TypedTableBase(Of _AgentOthCodeMapCalsavoRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass, so the columns and constraints are
                ' built as one initialization before the table is used.
                MyBase.New
                Me.TableName = "_AgentOthCodeMapCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Comparing against the owning DataSet means only explicit per-table overrides
                ' carry over.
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
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the schema from the serialized data, and InitVars
                ' then rebinds the column fields to the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SourceTypeColumn() As DataColumn
                Get
                    ' Each column property returns its field, which stays Nothing until InitClass
                    ' or InitVars has run.
                    Return Me.columnSourceType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeMapColumn() As DataColumn
                Get
                    Return Me.columnqAgentCodeMap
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
                    ' Rows.Count also counts rows that are marked deleted but not yet accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentOthCodeMapCalsavoRow
                Get
                    ' An index outside 0 to Count - 1 throws an IndexOutOfRangeException from
                    ' Rows. The cast holds only for rows created as _AgentOthCodeMapCalsavoRow.
                    Return CType(Me.Rows(index),_AgentOthCodeMapCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These typed events carry the typed row and DataRowAction for changes to rows of this
            ''' table.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentOthCodeMapCalsavoRowChanging As _AgentOthCodeMapCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentOthCodeMapCalsavoRowChanged As _AgentOthCodeMapCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentOthCodeMapCalsavoRowDeleting As _AgentOthCodeMapCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
