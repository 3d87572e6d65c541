' Typed DataTable classes nested in the DsProGenBo DataSet, each pairing a table with its own
' typed row class so callers can add, fetch and remove rows without casts. The CPList table holds
' two string columns, qCPCode (required, up to 20 characters) and CPName (up to 150), while
' sp_UpdateStockCode defines no columns at all. Row creation always runs through NewRow, which
' reaches NewRowFromBuilder to build the typed row, and InitVars must rerun after any copy so the
' column fields point at the copy's own columns. Each base row notification is relayed as a typed
' event carrying the typed row. GetTypedTableSchema supplies the XML schema used when the table is
' serialized on its own.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable
        Inherits TypedTableBase(Of LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
        
        ''' <summary>
        ''' Raised before a row of this table is deleted, relayed from OnRowDeleting with the row
        ''' cast to the typed row class.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeleting As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after a row has been deleted, relayed from OnRowDeleted; by then the row is in
        ''' the Deleted state.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeleted As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row the caller already built, normally from
        ''' NewLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow; a row already in a table is rejected
        ''' by the base collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow(ByVal row As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call, returning it so the caller can keep a
        ''' reference.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow(ByVal qCPCode As String, ByVal CPName As String) As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds
            ' here.
            Dim rowLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow = CType(Me.NewRow,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
            ' Values map to columns by position, so the order must match the order InitClass adds
            ' them: qCPCode first, then CPName. Passing Nothing for qCPCode leaves it DBNull, and
            ' Rows.Add then rejects the row because that column disallows nulls.
            Dim columnValuesArray() As Object = New Object() {qCPCode, CPName}
            rowLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
            Return rowLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow
        End Function
        
        ''' <summary>
        ''' Returns an empty copy with the same schema; the base Clone builds the copy through
        ''' CreateInstance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable = CType(MyBase.Clone,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable)
            ' Rebinds the column fields to the copy's columns; without this they would still point
            ' at this table's columns or be Nothing.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations such as Clone create this typed class instead of a plain DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up existing columns by name and stores them in the fields; used after cloning or
        ''' deserialization, when the columns already exist.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnCPName = MyBase.Columns("CPName")
        End Sub
        
        ''' <summary>
        ''' Creates the columns and their constraints for a new table; adding them in this order
        ''' fixes the positions that ItemArray relies on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnCPName = New DataColumn("CPName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPName)
            ' qCPCode must hold a value, and the length limits are enforced when a value is set:
            ' for example a 21-character qCPCode or a 151-character CPName raises an
            ' ArgumentException.
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnCPName.MaxLength = 150
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row; it is not part of the table until passed to
        ''' AddLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow() As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow
            Return CType(Me.NewRow,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
        End Function
        
        ''' <summary>
        ''' Called by the base NewRow, this is the single place where typed rows are built, which is
        ''' why casts of NewRow results are safe.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it creates, used for instance when building row
        ''' arrays.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handling first, then relays the change as a typed event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The typed event is raised only when at least one handler is attached, so no event
            ' object is built otherwise.
            If (Not (Me.LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangedEvent) Is Nothing) Then
                RaiseEvent LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChanged(Me, New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent(CType(e.Row,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before an add or change is committed, passing the typed row and the action being
        ''' taken.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChanging(Me, New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent(CType(e.Row,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Relays the completed deletion to handlers of the typed Deleted event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeleted(Me, New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent(CType(e.Row,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Relays the pending deletion to handlers of the typed Deleting event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeleting(Me, New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent(CType(e.Row,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove drops the row from the collection instead of marking it Deleted, so no
        ''' pending delete is left for a data adapter to send.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow(ByVal row As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table: a sequence allowing any XML Schema content
        ''' followed by at least one diffgram element, plus fixed attributes naming the DataSet
        ''' namespace and this table type. It also makes sure the DataSet's schema is in xs exactly
        ''' once.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            ' Any number of elements from the XML Schema namespace, validated laxly, for the
            ' inline schema.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' At least one element from the diffgram namespace, carrying the row data and change
            ' state.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixing these attribute values lets a reader match the type to this DataSet namespace
            ' and table class.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' The table type name is a fixed string, so renaming the class requires changing it
            ' here too.
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet's full schema is what gets added to xs; the table type above refers into
            ' it.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for this target namespace, each is compared byte for
            ' byte with the DataSet's schema so an identical one is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once; each candidate is then written into s2
                    ' for comparison.
                    dsSchema.Write(s1)
                    ' Several schemas may share the target namespace, so all of them are checked
                    ' until one matches.
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 keeps bytes from a longer earlier candidate from leaking
                        ' into this comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Different lengths cannot be identical, so the byte loop runs only for
                        ' equal lengths.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first differing byte or
                            ' at the end. For two 500-byte schemas that differ at the 121st byte,
                            ' s1 stops at position 121, not 500, and the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the type is
                            ' returned without adding a duplicate; the Finally block still closes
                            ' both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed whether a match was found, none was, or writing a
                    ' schema threw.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema exists for this namespace, or when the namespace is
            ' absent from xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_UpdateStockCodeDataTable
        Inherits TypedTableBase(Of sp_UpdateStockCodeRow)
        
        ''' <summary>
        ''' Creates an empty table named sp_UpdateStockCode.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass so the table is named while its columns are
            ' set up.
            Me.TableName = "sp_UpdateStockCode"
            ' BeginInit and EndInit bracket the setup so it runs in initialization mode; InitClass
            ' adds nothing for this table.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies naming and sizing settings from an existing table; table.DataSet is read without
        ''' a check, so the source must belong to a DataSet.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' DataSet's values, so a table that inherits them keeps inheriting from whatever
            ' DataSet holds it.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor; the base restores the table's contents and InitVars then
        ''' rebinds any column fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Number of rows in the collection, including rows marked Deleted that have not yet been
        ''' accepted.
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
        ''' Returns the row at a zero-based index cast to the typed row; an index outside 0 to Count
        ''' - 1 raises IndexOutOfRangeException from the row collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UpdateStockCodeRow
            Get
                Return CType(Me.Rows(index),sp_UpdateStockCodeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Changing, Changed, Deleting and Deleted events for this table carry the typed row and
        ''' the action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UpdateStockCodeRowChanging As sp_UpdateStockCodeRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UpdateStockCodeRowChanged As sp_UpdateStockCodeRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UpdateStockCodeRowDeleting As sp_UpdateStockCodeRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UpdateStockCodeRowDeleted As sp_UpdateStockCodeRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row the caller built with Newsp_UpdateStockCodeRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_UpdateStockCodeRow(ByVal row As sp_UpdateStockCodeRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Takes no values because the table defines no columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_UpdateStockCodeRow() As sp_UpdateStockCodeRow
            Dim rowsp_UpdateStockCodeRow As sp_UpdateStockCodeRow = CType(Me.NewRow,sp_UpdateStockCodeRow)
            ' An empty value array matches the zero columns defined in InitClass.
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowsp_UpdateStockCodeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_UpdateStockCodeRow)
            Return rowsp_UpdateStockCodeRow
        End Function
        
        ''' <summary>
        ''' Same pattern as the other table: the base copies through CreateInstance, then InitVars
        ''' rebinds columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As sp_UpdateStockCodeDataTable = CType(MyBase.Clone,sp_UpdateStockCodeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New sp_UpdateStockCodeDataTable()
        End Function
        
        ''' <summary>
        ''' Empty because this table holds no column fields to rebind.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Defines no columns, so rows of this table carry no values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row that must be added before it belongs to the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_UpdateStockCodeRow() As sp_UpdateStockCodeRow
            Return CType(Me.NewRow,sp_UpdateStockCodeRow)
        End Function
        
        ''' <summary>
        ''' Builds the typed row for the base NewRow, which keeps the casts in
        ''' Newsp_UpdateStockCodeRow and the Add overload valid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New sp_UpdateStockCodeRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(sp_UpdateStockCodeRow)
        End Function
        
    End Class
    
End Class
End Namespace
