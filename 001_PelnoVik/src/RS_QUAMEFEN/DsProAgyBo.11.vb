' Holds two typed tables nested in the DsProAgyBo DataSet: one keyed by ValueDate and qFundCode
' with five required columns, and pGetTranAgentCodeDataTable, which has a single read-only
' qAgentCode column. In each table, InitClass builds the columns when the table is constructed,
' and InitVars later rebinds the column fields by name after cloning or deserialization. NewRow
' reaches NewRowFromBuilder, so every row is typed, and the CType casts in the Add, Find, indexer
' and event members depend on that. The OnRow overrides let the base DataTable handle each row
' event first and then raise the matching typed event. GetTypedTableSchema supplies the XML schema
' type and adds the DataSet's schema to the caller's set unless a byte-identical copy is already
' there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema

Namespace RS_QUAMEFEN
Partial Public Class DsProAgyBo
    Inherits DataSet
    
    Partial Public Class _AgentFundHstDataTable
        Inherits TypedTableBase(Of _AgentFundHstRow)
        
        ''' <summary>
        ''' Adds a row the caller already built, normally one from New_AgentFundHstRow. While
        ''' constraints are enforced, Rows.Add rejects a row whose ValueDate and qFundCode pair is
        ''' already present, or whose required column is still null.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_AgentFundHstRow(ByVal row As _AgentFundHstRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call, and returns it so the caller can keep a
        ''' reference to the stored row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_AgentFundHstRow(ByVal ValueDate As Date, ByVal qFundCode As String, ByVal qAgentCode As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _AgentFundHstRow
            Dim row_AgentFundHstRow As _AgentFundHstRow = CType(Me.NewRow,_AgentFundHstRow)
            ' Array positions must follow the column order from InitClass: ValueDate, qFundCode,
            ' qAgentCode, KeyInDate, KeyInBy. Swapping the two string arguments would go
            ' unnoticed, because both columns hold String values. A qFundCode or qAgentCode longer
            ' than 15 characters, or a KeyInBy longer than 50, fails on this assignment.
            Dim columnValuesArray() As Object = New Object() {ValueDate, qFundCode, qAgentCode, KeyInDate, KeyInBy}
            row_AgentFundHstRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_AgentFundHstRow)
            Return row_AgentFundHstRow
        End Function
        
        ''' <summary>
        ''' Rows.Find needs a primary key, which Constraint1 supplies because it is created as the
        ''' primary key. The key values must be passed in key order, date first. Nothing is returned
        ''' when no row matches.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByValueDateqFundCode(ByVal ValueDate As Date, ByVal qFundCode As String) As _AgentFundHstRow
            Return CType(Me.Rows.Find(New Object() {ValueDate, qFundCode}),_AgentFundHstRow)
        End Function
        
        ''' <summary>
        ''' After the base Clone, InitVars looks up the columns by name, so the column fields refer
        ''' to the clone's own columns and not to this table's.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As _AgentFundHstDataTable = CType(MyBase.Clone,_AgentFundHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and Copy call this, so their result is this typed table rather than a
        ''' plain DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New _AgentFundHstDataTable()
        End Function
        
        ''' <summary>
        ''' Every lookup is by column name, so renaming a column in InitClass without renaming it
        ''' here leaves that field as Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqAgentCode = MyBase.Columns("qAgentCode")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        ''' <summary>
        ''' Sets up the schema: five columns in a fixed order, a composite primary key, non-null
        ''' rules and maximum string lengths.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The key covers both columns. Two rows with the same ValueDate but qFundCode values
            ' "A" and "B" can both exist, but a second "A" on that same ValueDate is a duplicate.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnValueDate, Me.columnqFundCode}, true))
            Me.columnValueDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqAgentCode.AllowDBNull = false
            Me.columnqAgentCode.MaxLength = 15
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' The row is detached and carries this table's schema. It is not counted or findable until
        ''' it is passed to Add_AgentFundHstRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_AgentFundHstRow() As _AgentFundHstRow
            Return CType(Me.NewRow,_AgentFundHstRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this, so every row created for the table is an _AgentFundHstRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _AgentFundHstRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_AgentFundHstRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first. The typed event fires only when at least one handler is
        ''' attached, and it carries the same row, cast to the typed class, and the same action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._AgentFundHstRowChangedEvent) Is Nothing) Then
                RaiseEvent _AgentFundHstRowChanged(Me, New _AgentFundHstRowChangeEvent(CType(e.Row,_AgentFundHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed, so a handler sees the row while the change is still
        ''' in progress.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._AgentFundHstRowChangingEvent) Is Nothing) Then
                RaiseEvent _AgentFundHstRowChanging(Me, New _AgentFundHstRowChangeEvent(CType(e.Row,_AgentFundHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this fires the row is already deleted, so reading its current values throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._AgentFundHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent _AgentFundHstRowDeleted(Me, New _AgentFundHstRowChangeEvent(CType(e.Row,_AgentFundHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the delete, while the row's values can still be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._AgentFundHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent _AgentFundHstRowDeleting(Me, New _AgentFundHstRowChangeEvent(CType(e.Row,_AgentFundHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection instead of marking it Deleted, so no
        ''' pending delete is left for a later update to send.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_AgentFundHstRow(ByVal row As _AgentFundHstRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Returns a complex type that allows any number of XML Schema elements followed by one
        ''' diffgram element, with fixed attributes naming the DataSet namespace and the table type.
        ''' As a side effect, it puts the DataSet's schema into xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A new DsProAgyBo is created only to read its Namespace and serializable schema.
            Dim ds As DsProAgyBo = New DsProAgyBo()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaParticle marks an unbounded maximum, so the first
            ' wildcard can repeat without limit.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 makes the diffgram element required
            ' exactly once.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_AgentFundHstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for this target namespace, the DataSet schema is
            ' serialized and compared byte by byte with each of them before anything is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' s2 is reused for each candidate schema, so it is truncated first to
                        ' clear the bytes left by the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length cannot match, so the byte
                        ' comparison is skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty because the condition does the work, reading
                            ' one byte from each stream on every pass until s1 ends or the two
                            ' bytes differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The method then returns
                            ' without adding, so xs does not get a second copy of the same schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' These run on every exit, including the early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent from xs or no stored schema matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pGetTranAgentCodeDataTable
        Inherits TypedTableBase(Of pGetTranAgentCodeRow)
        
        ''' <summary>
        ''' Set by InitClass when the table is constructed, and by InitVars after cloning or
        ''' deserialization.
        ''' </summary>
        Private columnqAgentCode As DataColumn
        
        ''' <summary>
        ''' InitClass runs between BeginInit and EndInit, so the column is set up as part of one
        ''' initialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pGetTranAgentCode"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table but not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when the source table differs from
        ''' its own DataSet. The source table must belong to a DataSet, or the DataSet comparisons
        ''' fail on Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name string, not by object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data, and InitVars then
        ''' rebinds the column field to the restored column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentCodeColumn() As DataColumn
            Get
                Return Me.columnqAgentCode
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designer property grids, and always equal to Rows.Count.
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
        ''' An index outside 0 to Count minus 1 throws IndexOutOfRangeException from the row
        ''' collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pGetTranAgentCodeRow
            Get
                Return CType(Me.Rows(index),pGetTranAgentCodeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Each of the four events is raised by the matching OnRow override below, after the base
        ''' handling.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetTranAgentCodeRowChanging As pGetTranAgentCodeRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetTranAgentCodeRowChanged As pGetTranAgentCodeRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetTranAgentCodeRowDeleting As pGetTranAgentCodeRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetTranAgentCodeRowDeleted As pGetTranAgentCodeRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewpGetTranAgentCodeRow. The table has no key, so duplicate rows are
        ''' accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpGetTranAgentCodeRow(ByVal row As pGetTranAgentCodeRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' ReadOnly blocks edits only once a row belongs to the table, so filling the detached row
        ''' from NewRow through ItemArray still works. Afterwards qAgentCode cannot be changed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpGetTranAgentCodeRow(ByVal qAgentCode As String) As pGetTranAgentCodeRow
            Dim row_pGetTranAgentCodeRow As pGetTranAgentCodeRow = CType(Me.NewRow,pGetTranAgentCodeRow)
            Dim columnValuesArray() As Object = New Object() {qAgentCode}
            row_pGetTranAgentCodeRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_pGetTranAgentCodeRow)
            Return row_pGetTranAgentCodeRow
        End Function
        
        ''' <summary>
        ''' InitVars rebinds the column field by name so that it refers to the clone's column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As pGetTranAgentCodeDataTable = CType(MyBase.Clone,pGetTranAgentCodeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and Copy call this, so their result keeps the typed table class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New pGetTranAgentCodeDataTable()
        End Function
        
        ''' <summary>
        ''' The name lookup returns Nothing if no column named qAgentCode exists.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqAgentCode = MyBase.Columns("qAgentCode")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' No constraint or AllowDBNull rule is added here, so null and repeated qAgentCode
            ' values are accepted. Strings longer than 15 characters are rejected.
            Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnqAgentCode.ReadOnly = true
            Me.columnqAgentCode.MaxLength = 15
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row, which the caller fills and then passes to
        ''' AddpGetTranAgentCodeRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpGetTranAgentCodeRow() As pGetTranAgentCodeRow
            Return CType(Me.NewRow,pGetTranAgentCodeRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this, so every row created for the table is a pGetTranAgentCodeRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New pGetTranAgentCodeRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(pGetTranAgentCodeRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first. The typed event is raised only when a handler is attached,
        ''' and it carries the cast row and the original action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pGetTranAgentCodeRowChangedEvent) Is Nothing) Then
                RaiseEvent pGetTranAgentCodeRowChanged(Me, New pGetTranAgentCodeRowChangeEvent(CType(e.Row,pGetTranAgentCodeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the change is applied, so a handler can still inspect the row during the
        ''' change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pGetTranAgentCodeRowChangingEvent) Is Nothing) Then
                RaiseEvent pGetTranAgentCodeRowChanging(Me, New pGetTranAgentCodeRowChangeEvent(CType(e.Row,pGetTranAgentCodeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is already deleted here, so reading its current values throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pGetTranAgentCodeRowDeletedEvent) Is Nothing) Then
                RaiseEvent pGetTranAgentCodeRowDeleted(Me, New pGetTranAgentCodeRowChangeEvent(CType(e.Row,pGetTranAgentCodeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the delete, while qAgentCode can still be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pGetTranAgentCodeRowDeletingEvent) Is Nothing) Then
                RaiseEvent pGetTranAgentCodeRowDeleting(Me, New pGetTranAgentCodeRowChangeEvent(CType(e.Row,pGetTranAgentCodeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the row out of the table entirely instead of marking it Deleted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepGetTranAgentCodeRow(ByVal row As pGetTranAgentCodeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
