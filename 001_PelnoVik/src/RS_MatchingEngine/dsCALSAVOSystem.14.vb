' Defines two strongly typed DataTable classes nested in the dsCALSAVOSystem DataSet: a pending
' roll list table and a view table that repeats its columns and adds RollIndexDesc. Each table
' builds its columns and constraints once in InitClass and keeps them in private fields. InitVars
' re-binds those fields by column name whenever the columns were built some other way, such as by
' deserialization or Clone. NewRow goes through NewRowFromBuilder, so every row a table creates is
' its typed row class. Both tables make the combination of qRollIndex, qFundCode and qStockCode
' the primary key. GetTypedTableSchema describes the pending list table for XML serialization and
' registers the dataset schema in the caller's schema set.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class dsCALSAVOSystem
        Inherits DataSet
        
        Partial Public Class LorvoVexRollPendingListDataTable
            Inherits TypedTableBase(Of LorvoVexRollPendingListRow)
            
            ''' <summary>
            ''' Points each column field at the column of the same name already in the base Columns
            ''' collection, because the fields stay Nothing when the columns were not created by
            ''' InitClass; a name not found leaves its field Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqRollIndex = MyBase.Columns("qRollIndex")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnRollStartDate = MyBase.Columns("RollStartDate")
                Me.columnLastTriggerFrom = MyBase.Columns("LastTriggerFrom")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in a fixed order, and positional assignments such as ItemArray
                ' map array index to this column ordinal.
                Me.columnqRollIndex = New DataColumn("qRollIndex", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRollIndex)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnRollStartDate = New DataColumn("RollStartDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRollStartDate)
                Me.columnLastTriggerFrom = New DataColumn("LastTriggerFrom", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastTriggerFrom)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes these three columns the table's PrimaryKey, which Rows.Find
                ' depends on; adding a second row with the same trio, for example (1, "F1", "S1")
                ' twice, fails with a ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqRollIndex, Me.columnqFundCode, Me.columnqStockCode}, true))
                ' Columns with AllowDBNull False reject DBNull when a row is added. String columns
                ' with a MaxLength reject longer values, so a 16-character qFundCode is refused.
                Me.columnqRollIndex.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnRollStartDate.AllowDBNull = false
                Me.columnLastTriggerFrom.AllowDBNull = false
                Me.columnLastTriggerFrom.MaxLength = 150
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexRollPendingListRow() As LorvoVexRollPendingListRow
                ' The returned row is detached: it carries the column defaults and the table's
                ' schema, but it is not in Rows until it is added.
                Return CType(Me.NewRow,LorvoVexRollPendingListRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base class calls this factory whenever it needs a new row, which is why the
                ' typed cast on NewRow results holds.
                Return New LorvoVexRollPendingListRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Lets the base class create arrays of the typed row class, for example for the
                ' results of Select.
                Return GetType(LorvoVexRollPendingListRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged subscribers are notified
                ' before the typed event fires; the row is cast to the typed class and the action
                ' is passed through unchanged.
                MyBase.OnRowChanged(e)
                If (Not (Me.LorvoVexRollPendingListRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexRollPendingListRowChanged(Me, New LorvoVexRollPendingListRowChangeEvent(CType(e.Row,LorvoVexRollPendingListRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Fires before the change is committed, so a handler that throws stops the change
                ' from being applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexRollPendingListRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexRollPendingListRowChanging(Me, New LorvoVexRollPendingListRowChangeEvent(CType(e.Row,LorvoVexRollPendingListRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' When this fires the row is already in the Deleted state, so handlers that read
                ' its current values get a DeletedRowInaccessibleException; only Original values
                ' stay readable.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexRollPendingListRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexRollPendingListRowDeleted(Me, New LorvoVexRollPendingListRowChangeEvent(CType(e.Row,LorvoVexRollPendingListRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before the row is marked deleted, so handlers can still read its current
                ' values here.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexRollPendingListRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexRollPendingListRowDeleting(Me, New LorvoVexRollPendingListRowChangeEvent(CType(e.Row,LorvoVexRollPendingListRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexRollPendingListRow(ByVal row As LorvoVexRollPendingListRow)
                ' Rows.Remove drops the row from the collection outright, unlike Delete, which
                ' only marks it. A removed row is therefore not sent as a deletion by a later
                ' adapter update.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the complex type that XmlSerializer uses for this table. It is a sequence
            ''' that accepts any XML Schema element and one diffgram element, plus fixed attributes
            ''' that name the dataset namespace and the table type. It also makes sure the dataset's
            ''' own schema is present in xs, so that two tables of the same dataset do not add it
            ''' twice.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
                ' A throwaway dataset instance supplies the Namespace value and the serializable
                ' schema; it holds no rows.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' Zero to unbounded occurrences: Decimal.MaxValue is how the schema object model
                ' expresses an unbounded maxOccurs.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' At least one diffgram element must follow, since the table's data travels in
                ' diffgram form.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexRollPendingListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is written once into s1, before the loop, and each candidate
                ' schema already in the set is compared against that serialized form.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas with the same target namespace are candidates; with none, control
                ' falls straight through to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied for each candidate, so its bytes never mix with those
                            ' of the previous schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates of a different serialized length are skipped without
                            ' reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each test reads one byte from both streams, so their positions
                                ' advance in step. The loop stops at the end of s1 or when a pair
                                ' of bytes differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Ending with s1 fully consumed is treated as a match. The
                                ' existing schema is then kept and the type is returned without
                                ' adding anything to xs.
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
                ' Reached when no existing schema matched or the namespace was absent, so the
                ' dataset schema enters the set here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexRollPendingListViewDataTable
            Inherits TypedTableBase(Of LorvoVexRollPendingListViewRow)
            
            ''' <summary>
            ''' Column fields are set by InitClass in a new table or by InitVars after
            ''' deserialization or Clone. The public Column properties return them directly.
            ''' </summary>
            Private columnqRollIndex As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnRollStartDate As DataColumn
            
            Private columnLastTriggerFrom As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' RollIndexDesc is the one column this view has beyond the pending list table, and the
            ''' only one InitClass leaves nullable.
            ''' </summary>
            Private columnRollIndexDesc As DataColumn
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexRollPendingListView"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Locale is compared by culture name through ToString rather than by reference.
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
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRollIndexColumn() As DataColumn
                Get
                    ' Returns Nothing if neither InitClass nor InitVars has bound the field.
                    Return Me.columnqRollIndex
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RollStartDateColumn() As DataColumn
                Get
                    Return Me.columnRollStartDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastTriggerFromColumn() As DataColumn
                Get
                    Return Me.columnLastTriggerFrom
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RollIndexDescColumn() As DataColumn
                Get
                    Return Me.columnRollIndexDesc
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows in the Deleted state until AcceptChanges removes
                    ' them, so it can exceed the number of rows still in use.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexRollPendingListViewRow
                Get
                    ' The index is a position in Rows, not a key value; an index outside 0 to
                    ' Count - 1 throws from the Rows indexer.
                    Return CType(Me.Rows(index),LorvoVexRollPendingListViewRow)
                End Get
            End Property
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexRollPendingListViewRowChanging As LorvoVexRollPendingListViewRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexRollPendingListViewRowChanged As LorvoVexRollPendingListViewRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexRollPendingListViewRowDeleting As LorvoVexRollPendingListViewRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexRollPendingListViewRowDeleted As LorvoVexRollPendingListViewRowChangeEventHandler
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexRollPendingListViewRow(ByVal row As LorvoVexRollPendingListViewRow)
                ' The row should come from NewLorvoVexRollPendingListViewRow on this table and be
                ' detached; a row that already belongs to a table is rejected by Rows.Add.
                Me.Rows.Add(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexRollPendingListViewRow(ByVal qRollIndex As Integer, ByVal qFundCode As String, ByVal qStockCode As String, ByVal RollStartDate As Date, ByVal LastTriggerFrom As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal RollIndexDesc As String) As LorvoVexRollPendingListViewRow
                ' A new row is created, filled positionally and then added, so any constraint
                ' violation surfaces no later than Rows.Add and leaves the table unchanged.
                Dim rowLorvoVexRollPendingListViewRow As LorvoVexRollPendingListViewRow = CType(Me.NewRow,LorvoVexRollPendingListViewRow)
                ' Array order must match the column order in InitClass: index 0 goes to qRollIndex
                ' and index 7 goes to RollIndexDesc, so reordering either list silently shifts
                ' values between columns.
                Dim columnValuesArray() As Object = New Object() {qRollIndex, qFundCode, qStockCode, RollStartDate, LastTriggerFrom, KeyInDate, KeyInBy, RollIndexDesc}
                rowLorvoVexRollPendingListViewRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowLorvoVexRollPendingListViewRow)
                Return rowLorvoVexRollPendingListViewRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqRollIndexqFundCodeqStockCode(ByVal qRollIndex As Integer, ByVal qFundCode As String, ByVal qStockCode As String) As LorvoVexRollPendingListViewRow
                ' Key values must be given in primary-key column order (qRollIndex, qFundCode,
                ' qStockCode), for example (3, "F1", "S1"); Nothing is returned when no row
                ' matches.
                Return CType(Me.Rows.Find(New Object() {qRollIndex, qFundCode, qStockCode}),LorvoVexRollPendingListViewRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema
                ' without data, so InitVars must run on the copy or its column properties would
                ' not point at its own columns.
                Dim cln As LorvoVexRollPendingListViewDataTable = CType(MyBase.Clone,LorvoVexRollPendingListViewDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this during Clone and similar operations, so those copies
                ' come back as this typed class and not as a plain DataTable.
                Return New LorvoVexRollPendingListViewDataTable()
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Binds by column name, so renaming a column in InitClass without changing the
                ' name here leaves that field Nothing after deserialization or Clone.
                Me.columnqRollIndex = MyBase.Columns("qRollIndex")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnRollStartDate = MyBase.Columns("RollStartDate")
                Me.columnLastTriggerFrom = MyBase.Columns("LastTriggerFrom")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnRollIndexDesc = MyBase.Columns("RollIndexDesc")
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Add calls fixes the column ordinals that the positional
                ' overload of AddLorvoVexRollPendingListViewRow writes into.
                Me.columnqRollIndex = New DataColumn("qRollIndex", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRollIndex)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnRollStartDate = New DataColumn("RollStartDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRollStartDate)
                Me.columnLastTriggerFrom = New DataColumn("LastTriggerFrom", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastTriggerFrom)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnRollIndexDesc = New DataColumn("RollIndexDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRollIndexDesc)
                ' The same three-column primary key as the pending list table, so a row of one
                ' table can be matched to a row of the other by key.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqRollIndex, Me.columnqFundCode, Me.columnqStockCode}, true))
                Me.columnqRollIndex.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnRollStartDate.AllowDBNull = false
                Me.columnLastTriggerFrom.AllowDBNull = false
                Me.columnLastTriggerFrom.MaxLength = 150
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                ' RollIndexDesc has a length limit of 150 but no AllowDBNull setting, so it stays
                ' nullable and rows may leave it empty.
                Me.columnRollIndexDesc.MaxLength = 150
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexRollPendingListViewRow() As LorvoVexRollPendingListViewRow
                ' The cast holds because NewRow delegates to NewRowFromBuilder below; the row
                ' returned is detached until it is added.
                Return CType(Me.NewRow,LorvoVexRollPendingListViewRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Supplies the typed row for every NewRow call, which is why the cast in
                ' NewLorvoVexRollPendingListViewRow holds.
                Return New LorvoVexRollPendingListViewRow(builder)
            End Function
            
        End Class
        
    End Class
    
End Namespace
