' Defines two strongly typed DataTable classes nested in the DsProGenBo dataset. The first holds
' five columns per row: two currency strings of at most three characters, an integer pass flag, a
' message and a short FX source. The second exposes a single test-message column. Rows are created
' as typed rows through NewRow, NewRowFromBuilder and GetRowType, and the first table re-raises
' the base DataTable row notifications as typed events after the base handler runs. Cached column
' fields must match the Columns collection: InitClass builds them on a fresh table, and InitVars
' rebinds them by name after Clone or deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports System.Runtime.Serialization


Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class sp_EodExchangeCheckDCIDataTable
        Inherits TypedTableBase(Of sp_EodExchangeCheckDCIRow)
        
        ''' <summary>
        ''' Column accessors return the cached fields rather than looking up Columns by name, so
        ''' they go stale if the columns are replaced without calling InitVars again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCurrencyColumn() As DataColumn
            Get
                Return Me.columnStockCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CurrencyPairColumn() As DataColumn
            Get
                Return Me.columnCurrencyPair
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PassFlagColumn() As DataColumn
            Get
                Return Me.columnPassFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MessageColumn() As DataColumn
            Get
                Return Me.columnMessage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FXSourceColumn() As DataColumn
            Get
                Return Me.columnFXSource
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count includes rows marked Deleted that have not yet been accepted, so a table with
        ''' two rows, one of them deleted, still reports 2 here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodExchangeCheckDCIRow
            Get
                ' An index outside 0 to Count-1 throws from Rows. The cast holds for rows created
                ' by this table, because NewRowFromBuilder builds every row as the typed class.
                Return CType(Me.Rows(index),sp_EodExchangeCheckDCIRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_EodExchangeCheckDCIRow(ByVal row As sp_EodExchangeCheckDCIRow)
            ' The row must come from this table's Newsp_EodExchangeCheckDCIRow. Rows.Add throws if
            ' the row already belongs to a table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_EodExchangeCheckDCIRow(ByVal StockCurrency As String, ByVal CurrencyPair As String, ByVal PassFlag As Integer, ByVal Message As String, ByVal FXSource As Short) As sp_EodExchangeCheckDCIRow
            Dim rowsp_EodExchangeCheckDCIRow As sp_EodExchangeCheckDCIRow = CType(Me.NewRow,sp_EodExchangeCheckDCIRow)
            ' Array positions follow the column order set up in InitClass, so ("EUR", "USD", 1,
            ' "ok", 2) maps to StockCurrency, CurrencyPair, PassFlag, Message and FXSource in that
            ' order.
            Dim columnValuesArray() As Object = New Object() {StockCurrency, CurrencyPair, PassFlag, Message, FXSource}
            ' Assigning ItemArray enforces each column's MaxLength: "EUR" fits StockCurrency, but
            ' "EURO" (four characters) raises an ArgumentException before the row is ever added.
            rowsp_EodExchangeCheckDCIRow.ItemArray = columnValuesArray
            ' Values are set while the row is still detached, which lets the read-only PassFlag
            ' and Message columns receive their values. Once the row is in the table, those
            ' columns can no longer be changed through the row.
            Me.Rows.Add(rowsp_EodExchangeCheckDCIRow)
            Return rowsp_EodExchangeCheckDCIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema but not the data, and it creates the new table
            ' through CreateInstance. The cloned table's fields would still point at this table's
            ' columns until InitVars rebinds them to the clone's own columns.
            Dim cln As sp_EodExchangeCheckDCIDataTable = CType(MyBase.Clone,sp_EodExchangeCheckDCIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base Clone and Copy call this method so their result is the typed subclass,
            ' which is what lets the cast in Clone succeed.
            Return New sp_EodExchangeCheckDCIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name. A name that is missing from the collection leaves the
            ' matching field as Nothing, so later accessor use would fail.
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnCurrencyPair = MyBase.Columns("CurrencyPair")
            Me.columnPassFlag = MyBase.Columns("PassFlag")
            Me.columnMessage = MyBase.Columns("Message")
            Me.columnFXSource = MyBase.Columns("FXSource")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Creating the columns in this order fixes their ordinal positions, which the
            ' ItemArray in the Add overload relies on. PassFlag is typed Integer and FXSource is
            ' typed Short.
            Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnCurrencyPair = New DataColumn("CurrencyPair", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyPair)
            Me.columnPassFlag = New DataColumn("PassFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassFlag)
            Me.columnMessage = New DataColumn("Message", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessage)
            Me.columnFXSource = New DataColumn("FXSource", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXSource)
            ' A MaxLength of 3 limits both currency columns to three characters. Message is capped
            ' at 130 characters, and PassFlag and Message are read-only once a row is attached.
            Me.columnStockCurrency.MaxLength = 3
            Me.columnCurrencyPair.MaxLength = 3
            Me.columnPassFlag.ReadOnly = true
            Me.columnMessage.ReadOnly = true
            Me.columnMessage.MaxLength = 130
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_EodExchangeCheckDCIRow() As sp_EodExchangeCheckDCIRow
            ' The returned row is detached. It joins the table only when passed to
            ' Addsp_EodExchangeCheckDCIRow.
            Return CType(Me.NewRow,sp_EodExchangeCheckDCIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base NewRow calls this method, so every row this table creates is an
            ' sp_EodExchangeCheckDCIRow.
            Return New sp_EodExchangeCheckDCIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row type to use when it builds typed row arrays.
            Return GetType(sp_EodExchangeCheckDCIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event carries the same row, cast to the
            ' typed class, together with the action from the base event.
            MyBase.OnRowChanged(e)
            RaiseEvent sp_EodExchangeCheckDCIRowChanged(Me, New sp_EodExchangeCheckDCIRowChangeEvent(CType(e.Row,sp_EodExchangeCheckDCIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Changing fires before the change is committed. An exception thrown by a handler of
            ' the base event stops the change before the typed event is raised.
            MyBase.OnRowChanging(e)
            RaiseEvent sp_EodExchangeCheckDCIRowChanging(Me, New sp_EodExchangeCheckDCIRowChangeEvent(CType(e.Row,sp_EodExchangeCheckDCIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' At this point the row is in the Deleted state, so handlers reading its current
            ' values get a DeletedRowInaccessibleException. Only the Original version remains
            ' readable.
            RaiseEvent sp_EodExchangeCheckDCIRowDeleted(Me, New sp_EodExchangeCheckDCIRowChangeEvent(CType(e.Row,sp_EodExchangeCheckDCIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Deleting fires while the row still holds its current values, so handlers can read
            ' them here.
            RaiseEvent sp_EodExchangeCheckDCIRowDeleting(Me, New sp_EodExchangeCheckDCIRowChangeEvent(CType(e.Row,sp_EodExchangeCheckDCIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_EodExchangeCheckDCIRow(ByVal row As sp_EodExchangeCheckDCIRow)
            ' Rows.Remove detaches the row at once instead of marking it Deleted, so no pending
            ' deletion is recorded. Calling Delete on the row instead would keep a pending
            ' deletion.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' Builds the XML type for this table: a sequence of optional, repeatable XML Schema
            ' elements followed by one required diffgram element, plus fixed namespace and
            ' tableTypeName attributes.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A new dataset instance is created only to read its Namespace and serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maximum occurrence.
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
            attribute2.FixedValue = "sp_EodExchangeCheckDCIDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for the dataset's target namespace, each one is
            ' compared byte for byte with this schema so that an identical schema is not added
            ' twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Truncating s2 before each write means an earlier, longer candidate
                        ' schema cannot leave trailing bytes behind.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot match, so the byte scan runs only
                        ' when the serialized lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The scan stops at the first unequal byte or at the end of s1. For
                            ' two 500-byte schemas that differ at index 200, both streams stop at
                            ' position 201, which is short of 500, so there is no match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the existing
                            ' schema is reused and nothing is added to the set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams even when the method returns from
                    ' inside the comparison loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate matched exactly, so the set may
            ' end up holding several schemas for the same namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_EodLCDCheckBNDDataTable
        Inherits TypedTableBase(Of sp_EodLCDCheckBNDRow)
        
        ''' <summary>
        ''' Column setup runs between BeginInit and EndInit, so the table settles its schema only
        ''' after InitClass has added every column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_EodLCDCheckBND"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies only the table-level settings, not columns or rows. The source table must
            ' belong to a DataSet, because each comparison reads table.DataSet.
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only when the source table overrides its dataset's value, so
            ' values inherited from the dataset stay inherited here.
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
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then rebinds the cached column fields to those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TestMessageColumn() As DataColumn
            Get
                Return Me.columnTestMessage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodLCDCheckBNDRow
            Get
                Return CType(Me.Rows(index),sp_EodLCDCheckBNDRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Changing and Changed share the same handler type, so one handler can serve both events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodLCDCheckBNDRowChanging As sp_EodLCDCheckBNDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodLCDCheckBNDRowChanged As sp_EodLCDCheckBNDRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
