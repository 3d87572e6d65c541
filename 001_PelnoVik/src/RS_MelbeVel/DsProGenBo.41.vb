' Defines two strongly typed tables inside the DsProGenBo dataset. The first holds five
' check-result columns: stock currency, currency pair, pass flag, message and FX source. The
' second holds a single test-message column. A fresh table builds its DataColumn objects in
' InitClass, while InitVars re-binds the column fields by name after cloning or deserialization,
' so the typed properties match the columns really held in Columns. Base row events are relayed as
' typed events carrying the typed row, and a shared schema provider describes the table for XML
' serialization, adding the dataset schema to a schema set unless an equal one is found there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class sp_EodExchangeCheckDCIDataTable
        Inherits TypedTableBase(Of sp_EodExchangeCheckDCIRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCurrencyColumn() As DataColumn
            Get
                ' The field is assigned by InitClass for a new table or by InitVars for a clone or
                ' deserialized copy.
                Return Me.columnStockCurrency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CurrencyPairColumn() As DataColumn
            Get
                Return Me.columnCurrencyPair
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PassFlagColumn() As DataColumn
            Get
                Return Me.columnPassFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MessageColumn() As DataColumn
            Get
                Return Me.columnMessage
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FXSourceColumn() As DataColumn
            Get
                Return Me.columnFXSource
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same value as Rows.Count, including rows marked Deleted but not yet accepted;
                ' Browsable(false) keeps it out of designer property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodExchangeCheckDCIRow
            Get
                ' The cast holds because NewRowFromBuilder makes this table create
                ' sp_EodExchangeCheckDCIRow instances; an index outside 0 to Count - 1 raises an
                ' exception from the row collection.
                Return CType(Me.Rows(index),sp_EodExchangeCheckDCIRow)
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_EodExchangeCheckDCIRow(ByVal row As sp_EodExchangeCheckDCIRow)
            ' The row should come from this table's NewRow or Newsp_EodExchangeCheckDCIRow; a row
            ' already in this or another table is rejected by DataRowCollection.Add.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_EodExchangeCheckDCIRow(ByVal StockCurrency As String, ByVal CurrencyPair As String, ByVal PassFlag As Integer, ByVal Message As String, ByVal FXSource As Short) As sp_EodExchangeCheckDCIRow
            Dim rowsp_EodExchangeCheckDCIRow As sp_EodExchangeCheckDCIRow = CType(Me.NewRow,sp_EodExchangeCheckDCIRow)
            ' Positions must follow the column order set in InitClass: StockCurrency,
            ' CurrencyPair, PassFlag, Message, FXSource. StockCurrency "USD" passes the MaxLength
            ' of 3, while "USDX" raises an exception when assigned.
            Dim columnValuesArray() As Object = New Object() {StockCurrency, CurrencyPair, PassFlag, Message, FXSource}
            ' Values are set while the row is still detached, which is how the ReadOnly PassFlag
            ' and Message columns get their values; ReadOnly only blocks changes once a row is in
            ' the table.
            rowsp_EodExchangeCheckDCIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_EodExchangeCheckDCIRow)
            Return rowsp_EodExchangeCheckDCIRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base clone copies structure, not rows, and builds its instance through
            ' CreateInstance, so the cast to the typed table succeeds.
            Dim cln As sp_EodExchangeCheckDCIDataTable = CType(MyBase.Clone,sp_EodExchangeCheckDCIDataTable)
            ' Re-points the column fields to the clone's own Columns collection; without it the
            ' typed properties would not match the clone's columns.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets base Clone and Copy create this typed class rather than a plain DataTable.
            Return New sp_EodExchangeCheckDCIDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookup is by column name, so a renamed or absent column leaves the field Nothing and
            ' the matching property returns Nothing.
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnCurrencyPair = MyBase.Columns("CurrencyPair")
            Me.columnPassFlag = MyBase.Columns("PassFlag")
            Me.columnMessage = MyBase.Columns("Message")
            Me.columnFXSource = MyBase.Columns("FXSource")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element writes each value as a child element in XML; the order of these
            ' Add calls fixes the ItemArray positions used by Addsp_EodExchangeCheckDCIRow.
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
            ' MaxLength applies to string columns; a longer value is refused when assigned rather
            ' than truncated.
            Me.columnStockCurrency.MaxLength = 3
            Me.columnCurrencyPair.MaxLength = 3
            ' Once a row is added, PassFlag and Message cannot be changed; set them on the
            ' detached row first, as the five-value Add overload does.
            Me.columnPassFlag.ReadOnly = true
            Me.columnMessage.ReadOnly = true
            Me.columnMessage.MaxLength = 130
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_EodExchangeCheckDCIRow() As sp_EodExchangeCheckDCIRow
            ' The row is detached until passed to Addsp_EodExchangeCheckDCIRow; its columns start
            ' at their defaults, which here are DBNull.
            Return CType(Me.NewRow,sp_EodExchangeCheckDCIRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Called by the base NewRow, so every row this table creates is typed; the casts in
            ' Item and in the event relays depend on this.
            Return New sp_EodExchangeCheckDCIRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(sp_EodExchangeCheckDCIRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so DataTable-level RowChanged subscribers see the
            ' change before typed subscribers.
            MyBase.OnRowChanged(e)
            ' The typed event is raised only when a handler is attached, which skips building the
            ' event object otherwise.
            If (Not (Me.sp_EodExchangeCheckDCIRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_EodExchangeCheckDCIRowChanged(Me, New sp_EodExchangeCheckDCIRowChangeEvent(CType(e.Row,sp_EodExchangeCheckDCIRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_EodExchangeCheckDCIRowChangingEvent) Is Nothing) Then
                ' Changing fires before the change is applied; an exception from a handler here
                ' propagates out of the operation that changed the row.
                RaiseEvent sp_EodExchangeCheckDCIRowChanging(Me, New sp_EodExchangeCheckDCIRowChangeEvent(CType(e.Row,sp_EodExchangeCheckDCIRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_EodExchangeCheckDCIRowDeletedEvent) Is Nothing) Then
                ' Deleted fires after the row is marked Deleted, so reading its current values
                ' from a handler raises an exception.
                RaiseEvent sp_EodExchangeCheckDCIRowDeleted(Me, New sp_EodExchangeCheckDCIRowChangeEvent(CType(e.Row,sp_EodExchangeCheckDCIRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_EodExchangeCheckDCIRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_EodExchangeCheckDCIRowDeleting(Me, New sp_EodExchangeCheckDCIRowChangeEvent(CType(e.Row,sp_EodExchangeCheckDCIRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_EodExchangeCheckDCIRow(ByVal row As sp_EodExchangeCheckDCIRow)
            ' Remove takes the row out of the collection at once instead of only marking it
            ' Deleted, so no delete is left pending for AcceptChanges.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds the schema type that XmlSchemaProviderAttribute asks for when this table is
            ' serialized through XmlSerializer.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard allows zero or more elements from the XML Schema namespace,
            ' meaning an inline schema, with lax validation.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one element from the diffgram namespace, which
            ' carries the row data and change state.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes carry the dataset namespace and the table type name, so a reader
            ' can tell which typed table the content belongs to.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_EodExchangeCheckDCIDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The dataset schema is added only if the set holds no equal one under the same target
            ' namespace; the equality test is a byte comparison of both serialized forms.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Clears s2 for each candidate so bytes from an earlier schema are not
                        ' left in the stream.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length are skipped without reading their
                        ' bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each test reads one byte from both streams, so they advance
                            ' together; the loop runs while s1 has bytes left and the pair just
                            ' read matched.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, and the type is returned
                            ' without adding the schema a second time.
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
            ' Reached when no schema in the set shares the target namespace or none compared
            ' equal.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_EodLCDCheckBNDDataTable
        Inherits TypedTableBase(Of sp_EodLCDCheckBNDRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass runs, so the name is in place while the
            ' columns are built.
            Me.TableName = "sp_EodLCDCheckBND"
            ' BeginInit and EndInit wrap InitClass so column setup is handled as one
            ' initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies only table-level settings from an existing table; columns and rows are not
            ' copied here.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' source's dataset, so a matching setting keeps following the owning dataset. The
            ' source must belong to a DataSet, since table.DataSet is read without a check.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, for example en-US against fr-FR, not by
            ' object identity.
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
            ' The base constructor restores columns and rows from the serialized data; InitVars
            ' then binds the column fields to those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TestMessageColumn() As DataColumn
            Get
                ' Holds the table's single column, so a row of this table carries only the test
                ' message.
                Return Me.columnTestMessage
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodLCDCheckBNDRow
            Get
                Return CType(Me.Rows(index),sp_EodLCDCheckBNDRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodLCDCheckBNDRowChanging As sp_EodLCDCheckBNDRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodLCDCheckBNDRowChanged As sp_EodLCDCheckBNDRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
