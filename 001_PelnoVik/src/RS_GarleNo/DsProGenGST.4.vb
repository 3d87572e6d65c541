' Holds two typed tables nested in the DsProGenGST dataset: one keeps a client record per
' qClientCode, and the other holds fifteen column fields for rows named sp_GenerateGAFTxt. For the
' first table, callers add rows either by passing a row made with NewaaAAAGSTClientCalsavoRow or
' by passing the values directly, and look rows up by key with FindByqClientCode. InitClass builds
' the columns and rules for a table created from scratch. InitVars instead re-points the column
' fields at columns that already exist, after a clone or deserialization. The OnRow overrides pass
' every base row notification on to a typed event. GetTypedTableSchema supplies the XML schema
' type used when the table is serialized.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Schema

Namespace RS_GarleNo
Partial Public Class DsProGenGST
    Inherits DataSet
    
    Partial Public Class aaAAAGSTClientCalsavoDataTable
        Inherits TypedTableBase(Of aaAAAGSTClientCalsavoRow)
        
        ''' <summary>
        ''' Each of these four events is raised by the matching OnRow override below, after the base
        ''' handler has run, and carries the row already cast to aaAAAGSTClientCalsavoRow. The
        ''' Changing and Deleting events fire before the change is committed; the Changed and
        ''' Deleted events fire after it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaAAAGSTClientCalsavoRowChanging As aaAAAGSTClientCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaAAAGSTClientCalsavoRowChanged As aaAAAGSTClientCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaAAAGSTClientCalsavoRowDeleting As aaAAAGSTClientCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaAAAGSTClientCalsavoRowDeleted As aaAAAGSTClientCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaAAAGSTClientCalsavoRow(ByVal row As aaAAAGSTClientCalsavoRow)
            ' Rows.Add checks the unique key and the non-null rules here, so a duplicate
            ' qClientCode throws a ConstraintException and the row stays detached. A row that
            ' already belongs to another table is rejected with an ArgumentException.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaAAAGSTClientCalsavoRow(ByVal qClientCode As String, ByVal GSTNo As String, ByVal GSTRegoDate As Date, ByVal qClientType As String, ByVal ContactPerson As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaAAAGSTClientCalsavoRow
            ' NewRow goes through NewRowFromBuilder, so this cast always gets the typed row.
            Dim rowaaAAAGSTClientCalsavoRow As aaAAAGSTClientCalsavoRow = CType(Me.NewRow,aaAAAGSTClientCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qClientCode, GSTNo, GSTRegoDate, qClientType, ContactPerson, KeyInDate, KeyInBy}
            ' The values are assigned in one step, so the row never holds a partial mix of old and
            ' new values. For example, ("C001", "G1", d1, "A", "Ann", d2, "Bo") puts "C001" in
            ' qClientCode and "Bo" in KeyInBy.
            rowaaAAAGSTClientCalsavoRow.ItemArray = columnValuesArray
            ' If Add throws, the exception propagates and the new row is neither in the table nor
            ' returned.
            Me.Rows.Add(rowaaAAAGSTClientCalsavoRow)
            Return rowaaAAAGSTClientCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqClientCode(ByVal qClientCode As String) As aaAAAGSTClientCalsavoRow
            ' Find searches by primary key, which is qClientCode because of the constraint added
            ' in InitClass. It returns Nothing when no row matches. Whether "c001" matches "C001"
            ' depends on the table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {qClientCode}),aaAAAGSTClientCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone copies the schema into a new instance obtained from CreateInstance,
            ' which is why this cast succeeds.
            Dim cln As aaAAAGSTClientCalsavoDataTable = CType(MyBase.Clone,aaAAAGSTClientCalsavoDataTable)
            ' The clone's column fields must be re-pointed at the clone's own columns; otherwise
            ' the typed accessors could keep referring to the columns of this table.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base Clone and Copy use this factory, so their results keep the typed class
            ' instead of a plain DataTable.
            Return New aaAAAGSTClientCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Binds each field by column name to a column that already exists. The string indexer
            ' of DataColumnCollection returns Nothing for a name it cannot find, so a renamed or
            ' missing column leaves its field Nothing instead of throwing here.
            Me.columnqClientCode = MyBase.Columns("qClientCode")
            Me.columnGSTNo = MyBase.Columns("GSTNo")
            Me.columnGSTRegoDate = MyBase.Columns("GSTRegoDate")
            Me.columnqClientType = MyBase.Columns("qClientType")
            Me.columnContactPerson = MyBase.Columns("ContactPerson")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the same order as the parameters of AddaaAAAGSTClientCalsavoRow,
            ' which fills them by position.
            Me.columnqClientCode = New DataColumn("qClientCode", GetType(String), Nothing, MappingType.Element)
            ' The column is created first and kept in its field, then added, so the field and the
            ' collection share the same column object.
            MyBase.Columns.Add(Me.columnqClientCode)
            Me.columnGSTNo = New DataColumn("GSTNo", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTNo)
            Me.columnGSTRegoDate = New DataColumn("GSTRegoDate", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRegoDate)
            Me.columnqClientType = New DataColumn("qClientType", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqClientType)
            Me.columnContactPerson = New DataColumn("ContactPerson", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPerson)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True makes this constraint the table's primary key. FindByqClientCode and
            ' Rows.Find depend on it, and a second row with the same qClientCode is rejected.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqClientCode}, true))
            Me.columnqClientCode.AllowDBNull = false
            Me.columnqClientCode.Unique = true
            ' MaxLength counts characters. A 21-character client code exceeds this limit, and for
            ' qClientType any value longer than one character, such as "AB", does too.
            Me.columnqClientCode.MaxLength = 20
            Me.columnGSTNo.AllowDBNull = false
            Me.columnGSTNo.MaxLength = 50
            ' Every column here disallows DBNull. Both date columns are taken as Date in the
            ' value-based Add overload, so DBNull cannot reach them through that path.
            Me.columnGSTRegoDate.AllowDBNull = false
            Me.columnqClientType.AllowDBNull = false
            Me.columnqClientType.MaxLength = 1
            Me.columnContactPerson.AllowDBNull = false
            Me.columnContactPerson.MaxLength = 20
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaAAAGSTClientCalsavoRow() As aaAAAGSTClientCalsavoRow
            ' The row is created detached. It joins the table only once it is passed to
            ' AddaaAAAGSTClientCalsavoRow, and the null and length rules are enforced then.
            Return CType(Me.NewRow,aaAAAGSTClientCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This makes NewRow return the typed row, which the CType casts in
            ' AddaaAAAGSTClientCalsavoRow and NewaaAAAGSTClientCalsavoRow rely on.
            Return New aaAAAGSTClientCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' The base table uses this type when it needs a typed row array, for example for the
            ' results of Select.
            Return GetType(aaAAAGSTClientCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call raises the untyped RowChanged event first, so subscribers to that
            ' event run before subscribers to the typed one.
            MyBase.OnRowChanged(e)
            ' The cast holds because every row of this table comes from NewRowFromBuilder.
            RaiseEvent aaAAAGSTClientCalsavoRowChanged(Me, New aaAAAGSTClientCalsavoRowChangeEvent(CType(e.Row,aaAAAGSTClientCalsavoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' An exception thrown by a handler of either Changing event aborts the pending change,
            ' so validation can live in these handlers.
            MyBase.OnRowChanging(e)
            RaiseEvent aaAAAGSTClientCalsavoRowChanging(Me, New aaAAAGSTClientCalsavoRowChangeEvent(CType(e.Row,aaAAAGSTClientCalsavoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' By the time the Deleted event fires, the row is in the Deleted state, so handlers
            ' that read its current values get a DeletedRowInaccessibleException.
            RaiseEvent aaAAAGSTClientCalsavoRowDeleted(Me, New aaAAAGSTClientCalsavoRowChangeEvent(CType(e.Row,aaAAAGSTClientCalsavoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Throwing from a handler here stops the delete before the row is marked Deleted.
            RaiseEvent aaAAAGSTClientCalsavoRowDeleting(Me, New aaAAAGSTClientCalsavoRowChangeEvent(CType(e.Row,aaAAAGSTClientCalsavoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaAAAGSTClientCalsavoRow(ByVal row As aaAAAGSTClientCalsavoRow)
            ' Remove takes the row out of the collection entirely instead of marking it Deleted.
            ' Afterwards GetChanges does not report it, and no deletion can be sent on from it.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' This dataset instance is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProGenGST = New DsProGenGST()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaAAAGSTClientCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Schemas are compared by their written bytes, not by object identity, because xs can
            ' hold separate but equal schema objects for the same namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' s1 is written once and holds the dataset schema for every comparison in the
                    ' loop.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' s2 is emptied before each candidate is written, so it holds only that
                        ' candidate's bytes.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A different length proves the schemas differ, so the byte scan runs only
                        ' when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The condition does the work: each test reads one byte from each
                            ' stream and advances both. The scan stops at the first byte that
                            ' differs or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. For example, with
                            ' two 500-byte schemas that match in full, Position ends at 500, the
                            ' type is returned and nothing is added to xs. A difference at byte 37
                            ' leaves Position at 37, and the next schema is tried.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on the early return as well as when
                    ' the loop ends.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when the namespace is absent from xs or when no schema under it
            ' matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GenerateGAFTxtDataTable
        Inherits TypedTableBase(Of sp_GenerateGAFTxtRow)
        
        ''' <summary>
        ''' Each column of the table has its own field, exposed read-only through the matching
        ''' ColNColumn property.
        ''' </summary>
        Private columnCol1 As DataColumn
        
        Private columnCol2 As DataColumn
        
        Private columnCol3 As DataColumn
        
        Private columnCol4 As DataColumn
        
        Private columnCol5 As DataColumn
        
        Private columnCol6 As DataColumn
        
        Private columnCol7 As DataColumn
        
        Private columnCol8 As DataColumn
        
        Private columnCol9 As DataColumn
        
        Private columnCol10 As DataColumn
        
        Private columnCol11 As DataColumn
        
        Private columnCol12 As DataColumn
        
        Private columnCol13 As DataColumn
        
        Private columnCol14 As DataColumn
        
        Private columnCol15 As DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass, so the columns are created on a table that
            ' already has its final name.
            Me.TableName = "sp_GenerateGAFTxt"
            ' BeginInit and EndInit enclose the column setup, so the table treats the setup as one
            ' initialization.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only when it differs from the owning dataset's, so otherwise it
            ' keeps following the dataset. For example, a table with Locale fr-FR in a dataset set
            ' to en-US gets fr-FR copied, while a table that is en-US like its dataset copies
            ' nothing.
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
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' On this path the base constructor restores the table from the serialized data and
            ' InitClass does not run, so InitVars is the only setup afterwards.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Col1Column() As DataColumn
            Get
                ' The Col1Column to Col15Column properties return their fields as they stand, and
                ' each is Nothing until its field has been set.
                Return Me.columnCol1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Col2Column() As DataColumn
            Get
                Return Me.columnCol2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Col3Column() As DataColumn
            Get
                Return Me.columnCol3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Col4Column() As DataColumn
            Get
                Return Me.columnCol4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Col5Column() As DataColumn
            Get
                Return Me.columnCol5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Col6Column() As DataColumn
            Get
                Return Me.columnCol6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Col7Column() As DataColumn
            Get
                Return Me.columnCol7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Col8Column() As DataColumn
            Get
                Return Me.columnCol8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Col9Column() As DataColumn
            Get
                Return Me.columnCol9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Col10Column() As DataColumn
            Get
                Return Me.columnCol10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Col11Column() As DataColumn
            Get
                Return Me.columnCol11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Col12Column() As DataColumn
            Get
                Return Me.columnCol12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Col13Column() As DataColumn
            Get
                Return Me.columnCol13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Col14Column() As DataColumn
            Get
                Return Me.columnCol14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Col15Column() As DataColumn
            Get
                Return Me.columnCol15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that have not yet been accepted.
                ' Browsable(False) keeps this property out of designer property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenerateGAFTxtRow
            Get
                ' The index is zero-based and counts Deleted rows too. An index outside 0 to Count
                ' - 1 makes the Rows indexer throw an IndexOutOfRangeException.
                Return CType(Me.Rows(index),sp_GenerateGAFTxtRow)
            End Get
        End Property
        
        ''' <summary>
        ''' This typed event carries the row as sp_GenerateGAFTxtRow, the same way the Changing
        ''' event of the first table does.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GenerateGAFTxtRowChanging As sp_GenerateGAFTxtRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
