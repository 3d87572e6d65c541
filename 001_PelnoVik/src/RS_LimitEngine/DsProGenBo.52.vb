' Strongly typed tables that sit inside the DsProGenBo DataSet: one holds a single TestMessage
' string column, the other holds a three-part key (qMasterFlag, HistoryDate, qMasterID), a
' qLoanAccCode string and five decimal amount columns. Rows are built through NewRow, which calls
' back into NewRowFromBuilder, so every row a table hands out is its typed row class and the CType
' casts in the Add, New, Item and event code succeed. Each table keeps its columns in fields:
' InitClass creates them when a fresh table is built, and InitVars re-reads them by name after
' Clone or deserialization. The base row-change notifications are forwarded as typed events.
' GetTypedTableSchema supplies the XML schema type for a table and adds the DataSet's schema to
' the caller's schema set unless an equal copy is already there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class sp_EodZeroPriceCheckPDTDataTable
        Inherits TypedTableBase(Of sp_EodZeroPriceCheckPDTRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleted, and only while at least one handler is attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodZeroPriceCheckPDTRowDeleted As sp_EodZeroPriceCheckPDTRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewRow or Newsp_EodZeroPriceCheckPDTRow;
        ''' DataRowCollection.Add rejects a row that already belongs to a table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_EodZeroPriceCheckPDTRow(ByVal row As sp_EodZeroPriceCheckPDTRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_EodZeroPriceCheckPDTRow(ByVal TestMessage As String) As sp_EodZeroPriceCheckPDTRow
            ' NewRow goes through NewRowFromBuilder below, so the cast to the typed row cannot
            ' fail.
            Dim rowsp_EodZeroPriceCheckPDTRow As sp_EodZeroPriceCheckPDTRow = CType(Me.NewRow,sp_EodZeroPriceCheckPDTRow)
            ' ItemArray fills columns in column order, so this single value lands in TestMessage,
            ' the table's only column created by InitClass.
            Dim columnValuesArray() As Object = New Object() {TestMessage}
            rowsp_EodZeroPriceCheckPDTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_EodZeroPriceCheckPDTRow)
            Return rowsp_EodZeroPriceCheckPDTRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into a new instance obtained from CreateInstance.
            ' InitVars then points the column fields at the clone's own columns, so its typed
            ' accessors read the clone and not this table.
            Dim cln As sp_EodZeroPriceCheckPDTDataTable = CType(MyBase.Clone,sp_EodZeroPriceCheckPDTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets the base Clone and Copy build this typed class rather than a plain DataTable.
            Return New sp_EodZeroPriceCheckPDTDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The column is looked up by name; if no column of that name exists, the field is left
            ' as Nothing.
            Me.columnTestMessage = MyBase.Columns("TestMessage")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes the column serialize as a child element in XML rather than
            ' as an attribute.
            Me.columnTestMessage = New DataColumn("TestMessage", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestMessage)
            ' Once a row is in the table, an attempt to change its TestMessage value is rejected.
            Me.columnTestMessage.ReadOnly = true
            ' A string longer than 4000 characters is rejected when it is assigned to this column.
            Me.columnTestMessage.MaxLength = 4000
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_EodZeroPriceCheckPDTRow() As sp_EodZeroPriceCheckPDTRow
            ' The row is detached: it has the table's columns but is not part of Rows until it is
            ' passed to Addsp_EodZeroPriceCheckPDTRow.
            Return CType(Me.NewRow,sp_EodZeroPriceCheckPDTRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base NewRow calls this factory, which is what makes every new row the typed
            ' class.
            Return New sp_EodZeroPriceCheckPDTRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class it holds, so typed row arrays can be created.
            Return GetType(sp_EodZeroPriceCheckPDTRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first; the typed event is raised only afterwards.
            MyBase.OnRowChanged(e)
            ' The event's backing field is Nothing while no handler is attached, so no event-args
            ' object is built when nobody listens.
            If (Not (Me.sp_EodZeroPriceCheckPDTRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_EodZeroPriceCheckPDTRowChanged(Me, New sp_EodZeroPriceCheckPDTRowChangeEvent(CType(e.Row,sp_EodZeroPriceCheckPDTRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Same pattern as OnRowChanged, but for the notification sent before the change is
            ' applied.
            If (Not (Me.sp_EodZeroPriceCheckPDTRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_EodZeroPriceCheckPDTRowChanging(Me, New sp_EodZeroPriceCheckPDTRowChangeEvent(CType(e.Row,sp_EodZeroPriceCheckPDTRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Same pattern as OnRowChanged, for the notification sent after a row is deleted.
            If (Not (Me.sp_EodZeroPriceCheckPDTRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_EodZeroPriceCheckPDTRowDeleted(Me, New sp_EodZeroPriceCheckPDTRowChangeEvent(CType(e.Row,sp_EodZeroPriceCheckPDTRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Same pattern as OnRowChanged, for the notification sent before a row is deleted.
            If (Not (Me.sp_EodZeroPriceCheckPDTRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_EodZeroPriceCheckPDTRowDeleting(Me, New sp_EodZeroPriceCheckPDTRowChangeEvent(CType(e.Row,sp_EodZeroPriceCheckPDTRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_EodZeroPriceCheckPDTRow(ByVal row As sp_EodZeroPriceCheckPDTRow)
            ' Rows.Remove takes the row out of the table at once, unlike Delete, which only marks
            ' it Deleted. A removed row therefore leaves no pending deletion behind.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance, used only to read its Namespace and serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs: zero or more
            ' elements from this namespace, followed by at least one element from the diffgram
            ' namespace.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixes the namespace attribute to the DataSet's namespace and tableTypeName to this
            ' table class's name, so readers of the schema can match the type back to this table.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_EodZeroPriceCheckPDTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Runs only when xs already has schemas for the DataSet's target namespace. Each one
            ' is serialized and compared byte by byte with this DataSet's schema, so that an equal
            ' schema is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try 
                    Dim schema As Xml.Schema.XmlSchema = Nothing
                    ' This DataSet's schema is written once into s1; every candidate is written
                    ' into s2 in turn.
                    dsSchema.Write(s1)
                    Dim schemas As Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate so that bytes from the previous
                        ' schema don't skew the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length are skipped without reading. For example, a
                        ' 900-byte candidate against an 880-byte s1 goes straight to the next
                        ' candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are read in step from the start for as long as the
                            ' bytes read are equal and s1 has bytes left.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' If the reading stopped with s1 at its end, the existing schema is
                            ' taken as equal. The type is returned and dsSchema is not added.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on an early return or an exception as well, so both memory streams are
                    ' closed on every exit.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema for the namespace is present, or when no comparison returned
            ' early.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexMasterExtHstDataTable
        Inherits TypedTableBase(Of LorvoVexMasterExtHstRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LorvoVexMasterExtHst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. Where they match, this table keeps inheriting from whatever
            ' DataSet it joins.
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
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the serialized columns and rows; InitVars then binds
            ' the column fields to them, since InitClass does not run on this path.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterFlagColumn() As DataColumn
            Get
                Return Me.columnqMasterFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As DataColumn
            Get
                Return Me.columnHistoryDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qLoanAccCodeColumn() As DataColumn
            Get
                Return Me.columnqLoanAccCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IntEarnedColumn() As DataColumn
            Get
                Return Me.columnIntEarned
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IntPaidColumn() As DataColumn
            Get
                Return Me.columnIntPaid
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IntCapitaliseColumn() As DataColumn
            Get
                Return Me.columnIntCapitalise
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PenaltyIntPaidColumn() As DataColumn
            Get
                Return Me.columnPenaltyIntPaid
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExpensePaidColumn() As DataColumn
            Get
                Return Me.columnExpensePaid
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexMasterExtHstRow
            Get
                ' An index outside 0 to Count-1 throws from Rows.
                Return CType(Me.Rows(index),LorvoVexMasterExtHstRow)
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddLorvoVexMasterExtHstRow(ByVal row As LorvoVexMasterExtHstRow)
            ' Same rule as the other Add overload: the row must have been created by this table
            ' and not yet added anywhere.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddLorvoVexMasterExtHstRow(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String, ByVal qLoanAccCode As String, ByVal IntEarned As Decimal, ByVal IntPaid As Decimal, ByVal IntCapitalise As Decimal, ByVal PenaltyIntPaid As Decimal, ByVal ExpensePaid As Decimal) As LorvoVexMasterExtHstRow
            Dim rowLorvoVexMasterExtHstRow As LorvoVexMasterExtHstRow = CType(Me.NewRow,LorvoVexMasterExtHstRow)
            ' The array order must match the table's column order. For example, (1, #1/31/2020#,
            ' "M1", "L1", 10.5D, 5D, 0D, 0D, 2D) puts 1 in qMasterFlag and 2 in ExpensePaid.
            Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qLoanAccCode, IntEarned, IntPaid, IntCapitalise, PenaltyIntPaid, ExpensePaid}
            rowLorvoVexMasterExtHstRow.ItemArray = columnValuesArray
            ' Adding a row whose three key values match an existing row throws if the table has a
            ' primary key.
            Me.Rows.Add(rowLorvoVexMasterExtHstRow)
            Return rowLorvoVexMasterExtHstRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As LorvoVexMasterExtHstRow
            ' The values are passed in primary-key column order (flag, date, ID), and Nothing is
            ' returned when no row matches. Rows.Find throws if the table has no primary key.
            Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),LorvoVexMasterExtHstRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' As in the other table's Clone, InitVars rebinds the column fields to the clone's own
            ' columns.
            Dim cln As LorvoVexMasterExtHstDataTable = CType(MyBase.Clone,LorvoVexMasterExtHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets the base Clone and Copy produce a LorvoVexMasterExtHstDataTable.
            Return New LorvoVexMasterExtHstDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' All nine column fields are looked up by name. A name that is missing from Columns
            ' leaves its field as Nothing, and the matching column property then returns Nothing.
            Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
            Me.columnHistoryDate = MyBase.Columns("HistoryDate")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnqLoanAccCode = MyBase.Columns("qLoanAccCode")
            Me.columnIntEarned = MyBase.Columns("IntEarned")
            Me.columnIntPaid = MyBase.Columns("IntPaid")
            Me.columnIntCapitalise = MyBase.Columns("IntCapitalise")
            Me.columnPenaltyIntPaid = MyBase.Columns("PenaltyIntPaid")
            Me.columnExpensePaid = MyBase.Columns("ExpensePaid")
        End Sub
        
    End Class
    
End Class
End Namespace
