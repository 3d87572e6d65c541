' Two typed DataTable classes nested in the DsProGenBo DataSet hold stored-procedure or history
' rows: one table has a single read-only TestMessage string column, and the other has nine columns
' that are looked up by a three-part key. Column objects are created once when a table is built,
' and are cached in fields that InitVars reloads by column name whenever the base class makes a
' new instance through cloning or deserialization. Row change notifications from the base
' DataTable are passed on as typed events, but only when a handler is attached.
' GetTypedTableSchema gives XML serialization a schema type for the table and adds the DataSet's
' schema to the caller's schema set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_EodZeroPriceCheckPDTDataTable
            Inherits TypedTableBase(Of sp_EodZeroPriceCheckPDTRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base class has marked the row deleted, so
            ''' handlers must read its values through the Original row version.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodZeroPriceCheckPDTRowDeleted As sp_EodZeroPriceCheckPDTRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodZeroPriceCheckPDTRow(ByVal row As sp_EodZeroPriceCheckPDTRow)
                ' The row should come from Newsp_EodZeroPriceCheckPDTRow on this same table;
                ' Rows.Add throws ArgumentException if the row already belongs to a table.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodZeroPriceCheckPDTRow(ByVal TestMessage As String) As sp_EodZeroPriceCheckPDTRow
                ' NewRow builds its row through NewRowFromBuilder, which is why the cast to the
                ' typed row succeeds.
                Dim rowsp_EodZeroPriceCheckPDTRow As sp_EodZeroPriceCheckPDTRow = CType(Me.NewRow,sp_EodZeroPriceCheckPDTRow)
                ' ItemArray sets values by column position, so the single value goes to column 0,
                ' which is TestMessage.
                Dim columnValuesArray() As Object = New Object() {TestMessage}
                rowsp_EodZeroPriceCheckPDTRow.ItemArray = columnValuesArray
                ' Adding the row raises the Changing and Changed notifications that OnRowChanging
                ' and OnRowChanged pass on as typed events.
                Me.Rows.Add(rowsp_EodZeroPriceCheckPDTRow)
                Return rowsp_EodZeroPriceCheckPDTRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone makes the copy through CreateInstance and copies the columns, but
                ' it does not set this class's column fields on the copy.
                Dim cln As sp_EodZeroPriceCheckPDTDataTable = CType(MyBase.Clone,sp_EodZeroPriceCheckPDTDataTable)
                ' Without this call the copy's column field would stay Nothing even though the
                ' column exists in its Columns collection.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Base-class operations such as Clone call this method so that they produce this
                ' typed table and not a plain DataTable.
                Return New sp_EodZeroPriceCheckPDTDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks the column up by name, so renaming the column in InitClass without
                ' changing this line would leave the field Nothing.
                Me.columnTestMessage = MyBase.Columns("TestMessage")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' A Nothing expression makes this an ordinary stored column and not a computed
                ' one, and mapping it as Element writes it as a child element in XML.
                Me.columnTestMessage = New DataColumn("TestMessage", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestMessage)
                ' The read-only flag stops later edits to TestMessage through the row, so the
                ' value is set when the row is first filled.
                Me.columnTestMessage.ReadOnly = true
                ' Assigning a string longer than 4000 characters to this column throws an
                ' ArgumentException.
                Me.columnTestMessage.MaxLength = 4000
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodZeroPriceCheckPDTRow() As sp_EodZeroPriceCheckPDTRow
                ' The row is detached: it takes this table's schema but is not in Rows until one
                ' of the Add methods is called.
                Return CType(Me.NewRow,sp_EodZeroPriceCheckPDTRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow calls this method, so every row the table creates is the typed row class.
                Return New sp_EodZeroPriceCheckPDTRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base class uses this type when it builds typed row arrays, for example for
                ' Select results.
                Return GetType(sp_EodZeroPriceCheckPDTRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged subscribers are notified
                ' before the typed event fires.
                MyBase.OnRowChanged(e)
                ' Checking the event's backing delegate first means no typed event-args object is
                ' created when nothing is listening.
                If (Not (Me.sp_EodZeroPriceCheckPDTRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_EodZeroPriceCheckPDTRowChanged(Me, New sp_EodZeroPriceCheckPDTRowChangeEvent(CType(e.Row,sp_EodZeroPriceCheckPDTRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Raised before the change is committed; an exception thrown by a handler stops
                ' the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_EodZeroPriceCheckPDTRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_EodZeroPriceCheckPDTRowChanging(Me, New sp_EodZeroPriceCheckPDTRowChangeEvent(CType(e.Row,sp_EodZeroPriceCheckPDTRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' After deletion, reading the row's current values throws
                ' DeletedRowInaccessibleException, so typed handlers have to ask for
                ' DataRowVersion.Original.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_EodZeroPriceCheckPDTRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_EodZeroPriceCheckPDTRowDeleted(Me, New sp_EodZeroPriceCheckPDTRowChangeEvent(CType(e.Row,sp_EodZeroPriceCheckPDTRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before the row is marked deleted, so handlers can still read current
                ' values here.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_EodZeroPriceCheckPDTRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_EodZeroPriceCheckPDTRowDeleting(Me, New sp_EodZeroPriceCheckPDTRowChangeEvent(CType(e.Row,sp_EodZeroPriceCheckPDTRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodZeroPriceCheckPDTRow(ByVal row As sp_EodZeroPriceCheckPDTRow)
                ' Rows.Remove takes the row out of the collection at once and does not leave it in
                ' the Deleted state, so no pending delete stays behind for a later data-adapter
                ' update.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that XmlSchemaProviderAttribute asks for; its content
                ' refers to the DataSet's whole schema and does not describe this table's columns.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' The DataSet instance is made only to read its namespace and its serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard allows any number of XML Schema elements, from zero to
                ' unbounded, so an inline schema may be present or absent.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard needs exactly one element in the diffgram namespace, which
                ' is the form the DataSet uses to carry row data and row states.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing these two attributes lets a reader find both the DataSet namespace and
                ' the table type name from the schema alone.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_EodZeroPriceCheckPDTDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set already holds schemas under this target namespace, each one is
                ' compared byte for byte with the DataSet schema so the same schema is not added
                ' twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written into s1 only once, and each candidate
                        ' schema in the set is compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written, so a shorter schema
                            ' never keeps leftover bytes from an earlier, longer one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A difference in length already proves the two differ, so the byte
                            ' loop runs only when both streams have the same size.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' AndAlso checks the end of s1 before reading, so nothing is read
                                ' past the end; for two 3-byte streams that differ at the second
                                ' byte, the loop stops with Position 2, but when all three bytes
                                ' match it stops with Position 3.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to Length means every byte matched, so the
                                ' existing schema is reused and dsSchema is not added.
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
                ' This line is reached when the namespace is absent or no identical schema was
                ' found; in the second case a different schema with the same target namespace is
                ' added next to those already there.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexMasterExtHstDataTable
            Inherits TypedTableBase(Of LorvoVexMasterExtHstRow)
            
            ''' <summary>
            ''' Builds an empty table with the fixed name LorvoVexMasterExtHst and its column set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexMasterExtHst"
                ' BeginInit and EndInit put the column setup between them, so settings made during
                ' InitClass are applied together when EndInit runs.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' table must belong to a DataSet, because its DataSet is read here; CaseSensitive,
                ' Locale and Namespace are copied only when the source table overrides its
                ' DataSet, and otherwise this table follows its own DataSet's values.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the columns and rows from the serialized data, and
                ' InitVars then links the typed column fields to them.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As DataColumn
                Get
                    ' Returns the field that InitClass or InitVars set; it is Nothing if InitVars
                    ' could not find a column of that name.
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
                    ' Hidden from designers by Browsable(false); it reports the rows in the
                    ' collection, and rows marked Deleted but not yet accepted are included.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexMasterExtHstRow
                Get
                    ' An index outside 0 to Count - 1 makes Rows(index) throw
                    ' IndexOutOfRangeException.
                    Return CType(Me.Rows(index),LorvoVexMasterExtHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from the OnRowChanging override with the row cast to LorvoVexMasterExtHstRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtHstRowChanging As LorvoVexMasterExtHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtHstRowChanged As LorvoVexMasterExtHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtHstRowDeleting As LorvoVexMasterExtHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtHstRowDeleted As LorvoVexMasterExtHstRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexMasterExtHstRow(ByVal row As LorvoVexMasterExtHstRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexMasterExtHstRow(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String, ByVal qLoanAccCode As String, ByVal IntEarned As Decimal, ByVal IntPaid As Decimal, ByVal IntCapitalise As Decimal, ByVal PenaltyIntPaid As Decimal, ByVal ExpensePaid As Decimal) As LorvoVexMasterExtHstRow
                Dim rowLorvoVexMasterExtHstRow As LorvoVexMasterExtHstRow = CType(Me.NewRow,LorvoVexMasterExtHstRow)
                ' Values are assigned by position, so this array order has to match the order of
                ' the table's columns; for example, IntEarned is the fifth value and goes to
                ' column ordinal 4.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qLoanAccCode, IntEarned, IntPaid, IntCapitalise, PenaltyIntPaid, ExpensePaid}
                ' Setting ItemArray applies the column constraints, so a value of the wrong type
                ' or too long throws before the row is added.
                rowLorvoVexMasterExtHstRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowLorvoVexMasterExtHstRow)
                Return rowLorvoVexMasterExtHstRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As LorvoVexMasterExtHstRow
                ' Rows.Find needs the table's primary key to be these three columns in this order
                ' and returns Nothing when no row matches; a table with no primary key throws
                ' MissingPrimaryKeyException.
                Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),LorvoVexMasterExtHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The copy gets its columns from the base Clone, but its column fields start empty
                ' until InitVars runs.
                Dim cln As LorvoVexMasterExtHstDataTable = CType(MyBase.Clone,LorvoVexMasterExtHstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Clone and the other base operations that copy tables use this method, so they
                ' return this typed table.
                Return New LorvoVexMasterExtHstDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each field is found by column name, so a column that is renamed without changing
                ' this list leaves its field and its Column property Nothing.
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
