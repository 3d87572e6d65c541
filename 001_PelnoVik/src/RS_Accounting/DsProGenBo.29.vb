' Two typed tables for a DataSet: one holds stock-code price-check results (code, source, pass
' flag, message), and the other holds a test message. In sp_EodPriceCheckIRSDataTable, InitClass
' builds the columns once and InitVars re-points the column fields at columns that already exist
' after cloning or deserialization. The add, remove and indexer members wrap the base Rows
' collection and cast to the typed row. The OnRow* overrides pass each base row event on to a
' typed event. GetTypedTableSchema gives XML serialization a schema and registers the DataSet's
' own schema in the caller's set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_EodPriceCheckIRSDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_EodPriceCheckIRSRow)
        
        ''' <summary>
        ''' Returns the field that InitClass or InitVars assigned, so it is Nothing until one of
        ''' them has run on this instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PassFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessage
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) keeps this pass-through of Rows.Count out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast holds because NewRowFromBuilder makes every row of this table an
        ''' sp_EodPriceCheckIRSRow; an index outside 0 to Count-1 fails inside the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodPriceCheckIRSRow
            Get
                Return CType(Me.Rows(index),sp_EodPriceCheckIRSRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row should come from Newsp_EodPriceCheckIRSRow on this table; the Rows collection
        ''' rejects a row that already belongs to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_EodPriceCheckIRSRow(ByVal row As sp_EodPriceCheckIRSRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and appends a row in one call, returning it so the caller can keep a
        ''' reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_EodPriceCheckIRSRow(ByVal qStockCode As String, ByVal EQTSource As Short, ByVal PassFlag As Integer, ByVal Message As String) As sp_EodPriceCheckIRSRow
            Dim rowsp_EodPriceCheckIRSRow As sp_EodPriceCheckIRSRow = CType(Me.NewRow,sp_EodPriceCheckIRSRow)
            ' The array order must match the column order set in InitClass, which is qStockCode,
            ' EQTSource, PassFlag, Message. For example, ("ABC", 1, 0, "ok") puts "ABC" in
            ' qStockCode and 0 in PassFlag.
            Dim columnValuesArray() As Object = New Object() {qStockCode, EQTSource, PassFlag, Message}
            rowsp_EodPriceCheckIRSRow.ItemArray = columnValuesArray
            ' Constraints are checked as the row joins the table, so a missing qStockCode fails
            ' here, because InitClass disallows DBNull in that column.
            Me.Rows.Add(rowsp_EodPriceCheckIRSRow)
            Return rowsp_EodPriceCheckIRSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the columns into a fresh instance from CreateInstance, but
            ' that instance's typed column fields are still unset.
            Dim cln As sp_EodPriceCheckIRSDataTable = CType(MyBase.Clone,sp_EodPriceCheckIRSDataTable)
            ' Without this rebinding, PassFlagColumn and the other column properties on the clone
            ' would return Nothing.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this when cloning or copying, so the copy keeps the typed class
            ' rather than a plain DataTable.
            Return New sp_EodPriceCheckIRSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnEQTSource = MyBase.Columns("EQTSource")
            Me.columnPassFlag = MyBase.Columns("PassFlag")
            Me.columnMessage = MyBase.Columns("Message")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of Columns.Add calls fixes each column's position in ItemArray, which
            ' Addsp_EodPriceCheckIRSRow relies on.
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnEQTSource = New Global.System.Data.DataColumn("EQTSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQTSource)
            Me.columnPassFlag = New Global.System.Data.DataColumn("PassFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassFlag)
            Me.columnMessage = New Global.System.Data.DataColumn("Message", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessage)
            ' qStockCode is the one column that must be non-null, and it is capped at 50
            ' characters; a longer string is rejected when it is assigned.
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            ' PassFlag and Message are marked read-only, and Message is also limited to 130
            ' characters.
            Me.columnPassFlag.ReadOnly = true
            Me.columnMessage.ReadOnly = true
            Me.columnMessage.MaxLength = 130
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_EodPriceCheckIRSRow() As sp_EodPriceCheckIRSRow
            ' NewRow is routed through NewRowFromBuilder, so the cast is sure to succeed; the row
            ' stays detached until it is added.
            Return CType(Me.NewRow,sp_EodPriceCheckIRSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This override is what makes every row of this table the typed row class.
            Return New sp_EodPriceCheckIRSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type to use when it builds typed row arrays.
            Return GetType(sp_EodPriceCheckIRSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged listeners are notified before typed
            ' ones.
            MyBase.OnRowChanged(e)
            ' The hidden event field is Nothing while no handler is attached, and in that case no
            ' event-args object is built.
            If (Not (Me.sp_EodPriceCheckIRSRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_EodPriceCheckIRSRowChanged(Me, New sp_EodPriceCheckIRSRowChangeEvent(CType(e.Row,sp_EodPriceCheckIRSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Changing fires before the change is committed, so a typed handler that throws can
            ' stop the change.
            If (Not (Me.sp_EodPriceCheckIRSRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_EodPriceCheckIRSRowChanging(Me, New sp_EodPriceCheckIRSRowChangeEvent(CType(e.Row,sp_EodPriceCheckIRSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Deleted fires after the row has been marked deleted, so the row's current values are
            ' no longer readable then.
            If (Not (Me.sp_EodPriceCheckIRSRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_EodPriceCheckIRSRowDeleted(Me, New sp_EodPriceCheckIRSRowChangeEvent(CType(e.Row,sp_EodPriceCheckIRSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Deleting fires while the row's values are still readable.
            If (Not (Me.sp_EodPriceCheckIRSRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_EodPriceCheckIRSRowDeleting(Me, New sp_EodPriceCheckIRSRowChangeEvent(CType(e.Row,sp_EodPriceCheckIRSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_EodPriceCheckIRSRow(ByVal row As sp_EodPriceCheckIRSRow)
            ' Rows.Remove takes the row out of the table entirely instead of marking it Deleted,
            ' so no delete is left pending for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The XML Schema element may appear zero or more times, with no upper limit.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element must appear exactly once, since MaxOccurs keeps its default of
            ' 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attributes record the DataSet namespace and this table's type name, so a
            ' reader can tell which typed table the XML belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_EodPriceCheckIRSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Schemas are compared only when xs already has one under the same target namespace;
            ' otherwise the schema is added directly at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is cleared for each candidate, while s1 keeps the serialized DataSet
                        ' schema written once above.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The byte compare runs only when both serializations are the same length.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the first differing byte or at the end of s1;
                            ' reaching the end means every byte matched.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already registered, so the method returns
                                ' without adding a duplicate.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams even on the early return above.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when no registered schema in that namespace matched byte for byte,
            ' so a differing schema under the same namespace is still added.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_EodZeroPriceCheckPDTDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_EodZeroPriceCheckPDTRow)
        
        ''' <summary>
        ''' Holds the column that TestMessageColumn returns.
        ''' </summary>
        Private columnTestMessage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' TableName is set before InitClass so the columns are created on a table that already
            ' has its name.
            MyBase.New
            Me.TableName = "sp_EodZeroPriceCheckPDT"
            ' BeginInit and EndInit bracket column setup so the table is treated as initializing
            ' until every column exists.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the table overrides its
            ' DataSet's value, so inherited settings keep following the DataSet.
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
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data, so the typed
            ' fields must then be rebound by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TestMessageColumn() As Global.System.Data.DataColumn
            Get
                ' Returns Nothing until the column field has been assigned.
                Return Me.columnTestMessage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Browsable(false) keeps this pass-through of Rows.Count out of designer grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodZeroPriceCheckPDTRow
            Get
                ' The cast relies on every row in Rows being an sp_EodZeroPriceCheckPDTRow.
                Return CType(Me.Rows(index),sp_EodZeroPriceCheckPDTRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised before a row of this table changes.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodZeroPriceCheckPDTRowChanging As sp_EodZeroPriceCheckPDTRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after a row of this table has changed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodZeroPriceCheckPDTRowChanged As sp_EodZeroPriceCheckPDTRowChangeEventHandler
        
        ''' <summary>
        ''' Raised before a row of this table is deleted, while its values can still be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodZeroPriceCheckPDTRowDeleting As sp_EodZeroPriceCheckPDTRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
