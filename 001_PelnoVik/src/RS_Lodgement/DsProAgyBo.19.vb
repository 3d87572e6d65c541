' Holds part of a strongly typed DataSet: a five-column table of agent commission categories keyed
' on category plus agency code, and a covenants table keyed on covenant code whose ContractId can
' be taken from a parent contract row. Column fields are filled either by building the columns
' (InitClass) or by looking existing columns up by name (InitVars), which Clone and the
' serialization constructor rely on. Rows come in through the Add methods, which fill ItemArray in
' declared column order. Base row events are passed on as typed events only when a handler is
' attached, and GetTypedTableSchema supplies the table's XML schema, adding the DataSet schema to
' the caller's set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits DataSet
        
        Partial Public Class _AgentComCategoryCalsavoDataTable
            Inherits TypedTableBase(Of _AgentComCategoryCalsavoRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_AgentComCategoryCalsavoRow(ByVal qAgentComCategory As String, ByVal Description As String, ByVal qAgencyCode As String, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _AgentComCategoryCalsavoRow
                ' NewRow goes through NewRowFromBuilder, so the cast always yields the typed row;
                ' the row stays detached until Rows.Add below.
                Dim row_AgentComCategoryCalsavoRow As _AgentComCategoryCalsavoRow = CType(Me.NewRow,_AgentComCategoryCalsavoRow)
                ' ItemArray assigns by position, so the values must follow column order: category,
                ' description, agency code, key-in user, key-in date.
                Dim columnValuesArray() As Object = New Object() {qAgentComCategory, Description, qAgencyCode, KeyInBy, KeyInDate}
                ' Assigning ItemArray converts each value to its column type; a string longer than
                ' the column's MaxLength throws here, and a missing required value is rejected
                ' when the row is added.
                row_AgentComCategoryCalsavoRow.ItemArray = columnValuesArray
                ' Adding fails with a ConstraintException if another row already holds the same
                ' category and agency code pair, because Constraint1 is the table's primary key.
                Me.Rows.Add(row_AgentComCategoryCalsavoRow)
                Return row_AgentComCategoryCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqAgentComCategoryqAgencyCode(ByVal qAgentComCategory As String, ByVal qAgencyCode As String) As _AgentComCategoryCalsavoRow
                ' Find searches the primary key from Constraint1, so the values must be given in
                ' key order, category first and agency code second; when nothing matches, Find
                ' returns Nothing and the cast passes Nothing through.
                Return CType(Me.Rows.Find(New Object() {qAgentComCategory, qAgencyCode}),_AgentComCategoryCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a new instance made by CreateInstance;
                ' InitVars then re-reads each column field by name so the typed accessors refer to
                ' the clone's own columns.
                Dim cln As _AgentComCategoryCalsavoDataTable = CType(MyBase.Clone,_AgentComCategoryCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning the typed class here lets the base Clone and Copy produce this table
                ' type instead of a plain DataTable.
                Return New _AgentComCategoryCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns(name) returns Nothing for an unknown name, so renaming a column in
                ' InitClass without changing it here leaves the matching field Nothing.
                Me.columnqAgentComCategory = MyBase.Columns("qAgentComCategory")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnqAgencyCode = MyBase.Columns("qAgencyCode")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The columns are added before the constraint that refers to them. Reordering
                ' these adds changes the ItemArray positions used by Add_AgentComCategoryCalsavoRow.
                Me.columnqAgentComCategory = New DataColumn("qAgentComCategory", GetType(String), Nothing, System.Data.MappingType.Element)
                ' Column indexes follow the order of these adds: category 0, description 1, agency
                ' code 2, key-in user 3, key-in date 4.
                MyBase.Columns.Add(Me.columnqAgentComCategory)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnqAgencyCode = New DataColumn("qAgencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgencyCode)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' The final True makes the two-column unique constraint the primary key, which
                ' Rows.Find in FindByqAgentComCategoryqAgencyCode depends on; the pair must be
                ' unique, but either value may repeat on its own.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqAgentComCategory, Me.columnqAgencyCode}, true))
                ' Every column refuses DBNull, and the string limits mean, for example, that a
                ' 16-character category is rejected while 15 characters is accepted.
                Me.columnqAgentComCategory.AllowDBNull = false
                Me.columnqAgentComCategory.MaxLength = 15
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnqAgencyCode.AllowDBNull = false
                Me.columnqAgencyCode.MaxLength = 50
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_AgentComCategoryCalsavoRow() As _AgentComCategoryCalsavoRow
                ' The returned row is detached; the caller fills it and then adds it with
                ' Rows.Add, at which point the key and null rules are checked.
                Return CType(Me.NewRow,_AgentComCategoryCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Overriding this makes every row the table creates an _AgentComCategoryCalsavoRow, so
                ' the casts in this class succeed.
                Return New _AgentComCategoryCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base table uses this type when it needs to create or check rows, so it must
                ' match the type built in NewRowFromBuilder.
                Return GetType(_AgentComCategoryCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so the untyped RowChanged event fires before the
                ' typed one.
                MyBase.OnRowChanged(e)
                ' The check skips building the typed event arguments when no handler is attached.
                If (Not (Me._AgentComCategoryCalsavoRowChangedEvent) Is Nothing) Then
                    ' The cast of e.Row cannot fail because NewRowFromBuilder makes every row in
                    ' this table the typed row class.
                    RaiseEvent _AgentComCategoryCalsavoRowChanged(Me, New _AgentComCategoryCalsavoRowChangeEvent(CType(e.Row,_AgentComCategoryCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me._AgentComCategoryCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent _AgentComCategoryCalsavoRowChanging(Me, New _AgentComCategoryCalsavoRowChangeEvent(CType(e.Row,_AgentComCategoryCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By now the row is in the Deleted state, so a handler that reads its current
                ' values gets a DeletedRowInaccessibleException and must read
                ' DataRowVersion.Original instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me._AgentComCategoryCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _AgentComCategoryCalsavoRowDeleted(Me, New _AgentComCategoryCalsavoRowChangeEvent(CType(e.Row,_AgentComCategoryCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me._AgentComCategoryCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _AgentComCategoryCalsavoRowDeleting(Me, New _AgentComCategoryCalsavoRowChangeEvent(CType(e.Row,_AgentComCategoryCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_AgentComCategoryCalsavoRow(ByVal row As _AgentComCategoryCalsavoRow)
                ' Rows.Remove takes the row out of the table entirely instead of marking it
                ' Deleted, so no delete is recorded for a later save through a data adapter.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The complex type built here is a sequence of optional schema elements followed
                ' by one required diffgram element, and both use lax processing.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProAgyBo is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue as MaxOccurs makes the first element unbounded, while the
                ' second keeps the default maximum of one.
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
                ' The fixed namespace and table type name let a reader match the serialized data
                ' back to this table type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_AgentComCategoryCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is what the caller's schema set needs; the rest of the method
                ' decides whether to add it.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas under the same target namespace can be duplicates, so the byte
                ' comparison runs only when the set already holds that namespace.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1, and each candidate from the
                        ' set is written into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from an earlier, longer
                            ' candidate from remaining in the stream.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot be identical, so the byte loop
                            ' runs only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from both streams; the loop stops at
                                ' the first difference or at the end of s1. For two 120-byte
                                ' schemas that differ at the 40th byte, s1 stops at position 40,
                                ' not 120.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already in the set and is not added again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether the method returns early,
                        ' finishes the loop, or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No identical schema was found, so the DataSet schema is added; this path also
                ' runs when the namespace was absent.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class Lod_CovenantsDataTable
            Inherits TypedTableBase(Of Lod_CovenantsRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass so the table is in its initializing
                ' state while its columns and constraints are built.
                MyBase.New
                Me.TableName = "Lod_Covenants"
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
                ' owning DataSet's values, so values that match keep following the DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two culture objects with the same
                ' name count as equal.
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
                ' The base constructor restores the columns from the serialized data without
                ' running InitClass, so InitVars must bind the column fields afterwards.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CovenantCodeColumn() As DataColumn
                Get
                    ' Each column accessor returns the field set by the constructor or by
                    ' InitVars; it is Nothing if the named column is absent.
                    Return Me.columnCovenantCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CovBusinessCodeColumn() As DataColumn
                Get
                    Return Me.columnCovBusinessCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ContractIdColumn() As DataColumn
                Get
                    Return Me.columnContractId
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CovenantSignedDateColumn() As DataColumn
                Get
                    Return Me.columnCovenantSignedDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CovenantEffectiveFromColumn() As DataColumn
                Get
                    Return Me.columnCovenantEffectiveFrom
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BranchColumn() As DataColumn
                Get
                    Return Me.columnBranch
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastKeyInByColumn() As DataColumn
                Get
                    Return Me.columnLastKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastKeyInDateColumn() As DataColumn
                Get
                    Return Me.columnLastKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DeletedColumn() As DataColumn
                Get
                    Return Me.columnDeleted
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also counts rows marked Deleted that have not yet been accepted;
                    ' Browsable(false) hides this property from designers.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As Lod_CovenantsRow
                Get
                    ' An index outside 0 to Count - 1 throws IndexOutOfRangeException from the
                    ' Rows collection.
                    Return CType(Me.Rows(index),Lod_CovenantsRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event Lod_CovenantsRowChanging As Lod_CovenantsRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event Lod_CovenantsRowChanged As Lod_CovenantsRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event Lod_CovenantsRowDeleting As Lod_CovenantsRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event Lod_CovenantsRowDeleted As Lod_CovenantsRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLod_CovenantsRow(ByVal row As Lod_CovenantsRow)
                ' The row must come from this table's NewRow; a row that belongs to another table,
                ' or is already added, is rejected by Rows.Add.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLod_CovenantsRow(ByVal CovenantCode As String, ByVal CovBusinessCode As String, ByVal parentLod_HORetentionContractCalsavoRowByfk_Lod_Covenants_ContractId As Lod_HORetentionContractCalsavoRow, ByVal CovenantSignedDate As Date, ByVal CovenantEffectiveFrom As Date, ByVal Branch As String, ByVal LastKeyInBy As String, ByVal LastKeyInDate As Date, ByVal Deleted As Boolean) As Lod_CovenantsRow
                Dim row_Lod_CovenantsRow As Lod_CovenantsRow = CType(Me.NewRow,Lod_CovenantsRow)
                ' Position 2 is ContractId; Nothing in an ItemArray leaves that column at its
                ' default value, so without a parent row the ContractId stays unset.
                Dim columnValuesArray() As Object = New Object() {CovenantCode, CovBusinessCode, Nothing, CovenantSignedDate, CovenantEffectiveFrom, Branch, LastKeyInBy, LastKeyInDate, Deleted}
                If (Not (parentLod_HORetentionContractCalsavoRowByfk_Lod_Covenants_ContractId) Is Nothing) Then
                    ' The ContractId is copied from the parent contract row's first column. For
                    ' example, a parent whose column 0 holds 42 gives the new covenant ContractId
                    ' 42.
                    columnValuesArray(2) = parentLod_HORetentionContractCalsavoRowByfk_Lod_Covenants_ContractId(0)
                End If
                row_Lod_CovenantsRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_Lod_CovenantsRow)
                Return row_Lod_CovenantsRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByCovenantCode(ByVal CovenantCode As String) As Lod_CovenantsRow
                ' The key is the single CovenantCode column; Find returns Nothing when no row has
                ' that code, and the cast passes Nothing through.
                Return CType(Me.Rows.Find(New Object() {CovenantCode}),Lod_CovenantsRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' As in the other table, the clone's column fields are re-read by name after the
                ' base Clone copies the schema.
                Dim cln As Lod_CovenantsDataTable = CType(MyBase.Clone,Lod_CovenantsDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Creating the instance through the public constructor gives the new table its
                ' TableName and columns before the base Clone or Copy fills it.
                Return New Lod_CovenantsDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each field is looked up by column name, so the names here must match the column
                ' names exactly or the field is left Nothing.
                Me.columnCovenantCode = MyBase.Columns("CovenantCode")
                Me.columnCovBusinessCode = MyBase.Columns("CovBusinessCode")
                Me.columnContractId = MyBase.Columns("ContractId")
                Me.columnCovenantSignedDate = MyBase.Columns("CovenantSignedDate")
                Me.columnCovenantEffectiveFrom = MyBase.Columns("CovenantEffectiveFrom")
                Me.columnBranch = MyBase.Columns("Branch")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnDeleted = MyBase.Columns("Deleted")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
