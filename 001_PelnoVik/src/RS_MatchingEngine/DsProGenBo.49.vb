' Two nested typed DataTable classes are defined here: sp_EodExchangeCheckDCIDataTable with five
' typed columns, and the beginning of sp_EodLCDCheckBNDDataTable. Each table keeps its DataColumn
' objects in fields. InitClass creates those columns for a new table, and InitVars finds them
' again by name after a clone or deserialization, so the typed column properties and the Add
' overloads depend on one of the two having run. Row change and delete notifications from
' DataTable are passed on as typed events carrying the typed row. GetTypedTableSchema builds an
' XML schema type for the table and adds the DataSet's schema to the caller's schema set unless a
' matching copy is already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class sp_EodExchangeCheckDCIDataTable
            Inherits System.Data.TypedTableBase(Of sp_EodExchangeCheckDCIRow)
            
            ''' <summary>
            ''' The column properties return the fields filled by InitClass or InitVars. A field
            ''' stays Nothing until one of those has run, or when InitVars finds no column with that
            ''' name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' CurrencyPair is a String column that InitClass limits to 3 characters, the same as
            ''' StockCurrency.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurrencyPairColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCurrencyPair
                End Get
            End Property
            
            ''' <summary>
            ''' PassFlag is an Integer column that InitClass marks ReadOnly, so the DataColumn
            ''' rejects a change to this value on a row that is already in the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PassFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPassFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Message is also ReadOnly, and InitClass caps it at 130 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MessageColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMessage
                End Get
            End Property
            
            ''' <summary>
            ''' FXSource is typed Short, so the typed Add overload takes a Short rather than an
            ''' Integer for it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FXSourceColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFXSource
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count also counts rows marked deleted that are still in the collection, until
            ''' their changes are accepted. Browsable(false) hides this property from designer
            ''' property grids.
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
            ''' The cast works because NewRowFromBuilder makes every row of this table an
            ''' sp_EodExchangeCheckDCIRow. An index outside the range of Rows throws from the
            ''' collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodExchangeCheckDCIRow
                Get
                    Return CType(Me.Rows(index),sp_EodExchangeCheckDCIRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only by the OnRow* overrides below, and only when
            ''' at least one handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodExchangeCheckDCIRowChanging As sp_EodExchangeCheckDCIRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodExchangeCheckDCIRowChanged As sp_EodExchangeCheckDCIRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodExchangeCheckDCIRowDeleting As sp_EodExchangeCheckDCIRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodExchangeCheckDCIRowDeleted As sp_EodExchangeCheckDCIRowChangeEventHandler
            
            ''' <summary>
            ''' Rows.Add throws if the row is already in this table or belongs to another table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodExchangeCheckDCIRow(ByVal row As sp_EodExchangeCheckDCIRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are placed by position, so the argument order must match the column order in
            ''' InitClass: StockCurrency, CurrencyPair, PassFlag, Message, FXSource. For example,
            ''' ("ABC", "XYZ", 1, "ok", 2) fills the columns in that order, and a 4-character
            ''' StockCurrency is rejected by its MaxLength of 3.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodExchangeCheckDCIRow(ByVal StockCurrency As String, ByVal CurrencyPair As String, ByVal PassFlag As Integer, ByVal Message As String, ByVal FXSource As Short) As sp_EodExchangeCheckDCIRow
                ' NewRow builds the row through NewRowFromBuilder, so this cast to the typed row
                ' succeeds.
                Dim rowsp_EodExchangeCheckDCIRow As sp_EodExchangeCheckDCIRow = CType(Me.NewRow,sp_EodExchangeCheckDCIRow)
                Dim columnValuesArray() As Object = New Object() {StockCurrency, CurrencyPair, PassFlag, Message, FXSource}
                ' All values are set on the detached row before Rows.Add, so the row joins the
                ' table complete, including the ReadOnly columns PassFlag and Message.
                rowsp_EodExchangeCheckDCIRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_EodExchangeCheckDCIRow)
                Return rowsp_EodExchangeCheckDCIRow
            End Function
            
            ''' <summary>
            ''' MyBase.Clone copies the schema into a new instance from CreateInstance, but that
            ''' copy's column fields are still empty. InitVars binds them by name before the clone
            ''' is returned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As sp_EodExchangeCheckDCIDataTable = CType(MyBase.Clone,sp_EodExchangeCheckDCIDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this when it copies or clones the table, so the copy is
            ''' this typed class and not a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New sp_EodExchangeCheckDCIDataTable()
            End Function
            
            ''' <summary>
            ''' Each field is looked up by column name in the existing Columns collection. A missing
            ''' name leaves its field Nothing, and the matching typed accessor then returns Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnCurrencyPair = MyBase.Columns("CurrencyPair")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnMessage = MyBase.Columns("Message")
                Me.columnFXSource = MyBase.Columns("FXSource")
            End Sub
            
            ''' <summary>
            ''' The order in which columns are added here sets their ItemArray positions, and the
            ''' Add overload depends on that order. The table's public constructor calls this method
            ''' between BeginInit and EndInit, as the second table's constructor does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnStockCurrency = New System.Data.DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnCurrencyPair = New System.Data.DataColumn("CurrencyPair", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrencyPair)
                Me.columnPassFlag = New System.Data.DataColumn("PassFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnMessage = New System.Data.DataColumn("Message", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMessage)
                Me.columnFXSource = New System.Data.DataColumn("FXSource", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFXSource)
                ' Both currency columns are limited to 3 characters, so longer strings are
                ' rejected when they are assigned.
                Me.columnStockCurrency.MaxLength = 3
                Me.columnCurrencyPair.MaxLength = 3
                Me.columnPassFlag.ReadOnly = true
                Me.columnMessage.ReadOnly = true
                Me.columnMessage.MaxLength = 130
            End Sub
            
            ''' <summary>
            ''' The row returned is detached. It is not in the table until it is passed to
            ''' Addsp_EodExchangeCheckDCIRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodExchangeCheckDCIRow() As sp_EodExchangeCheckDCIRow
                Return CType(Me.NewRow,sp_EodExchangeCheckDCIRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this hook through the DataRowBuilder, and that is how every row of the
            ''' table becomes the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New sp_EodExchangeCheckDCIRow(builder)
            End Function
            
            ''' <summary>
            ''' The base table uses this type when it has to create or describe rows of this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_EodExchangeCheckDCIRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so plain DataTable RowChanged subscribers are notified
            ''' before the typed event. The null check avoids creating event arguments when nobody
            ''' is listening.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_EodExchangeCheckDCIRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_EodExchangeCheckDCIRowChanged(Me, New sp_EodExchangeCheckDCIRowChangeEvent(CType(e.Row,sp_EodExchangeCheckDCIRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' This has the same pattern for RowChanging, which fires before the change is
            ''' committed to the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_EodExchangeCheckDCIRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_EodExchangeCheckDCIRowChanging(Me, New sp_EodExchangeCheckDCIRowChangeEvent(CType(e.Row,sp_EodExchangeCheckDCIRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The typed Deleted event is raised after the base notification, and the row argument
            ''' is cast to the typed row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_EodExchangeCheckDCIRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_EodExchangeCheckDCIRowDeleted(Me, New sp_EodExchangeCheckDCIRowChangeEvent(CType(e.Row,sp_EodExchangeCheckDCIRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The typed Deleting event fires before the deletion takes effect, after the base
            ''' DataTable handlers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_EodExchangeCheckDCIRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_EodExchangeCheckDCIRowDeleting(Me, New sp_EodExchangeCheckDCIRowChangeEvent(CType(e.Row,sp_EodExchangeCheckDCIRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once, instead of marking it
            ''' deleted the way row.Delete does. No pending deletion is left for a later update to
            ''' see.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodExchangeCheckDCIRow(ByVal row As sp_EodExchangeCheckDCIRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' The schema built here is a sequence of any elements from the XML Schema namespace
            ''' (zero to unbounded), followed by one required element from the diffgram namespace.
            ''' Fixed attributes carry the DataSet namespace and this table's type name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenBo is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is the XmlSchemaAny way of writing an unbounded maxOccurs.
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
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_EodExchangeCheckDCIDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema has to end up in xs once. If xs has nothing under the same
                ' target namespace, it is added directly below.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas for that target namespace, each one is written out
                ' and compared by bytes with the DataSet schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is truncated for each candidate schema, so bytes from an earlier,
                            ' longer schema cannot remain in the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only a candidate whose serialized length equals the DataSet schema's
                            ' length goes on to the byte comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are read in step until s1 is exhausted or a pair of
                                ' bytes differs. The loop body is empty because the condition
                                ' itself does the reading.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the scan has reached the end of s1, the schema is treated
                                ' as already present, and the type is returned without adding
                                ' anything to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit, including
                        ' the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' When no matching copy was found, or the namespace was absent, the DataSet schema
                ' is added to the caller's set.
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
            Inherits System.Data.TypedTableBase(Of sp_EodLCDCheckBNDRow)
            
            ''' <summary>
            ''' The table name is set first. Column creation in InitClass is wrapped in BeginInit
            ''' and EndInit so that setup completes as one initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_EodLCDCheckBND"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Only table-level settings are copied here, and no columns. CaseSensitive, Locale and
            ''' Namespace are set only when they differ from the owning DataSet, so matching values
            ''' keep following the DataSet. The source table must belong to a DataSet, because
            ''' table.DataSet is read without a check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, not by object identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whether or not they match the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the table and its columns from the serialized data.
            ''' InitVars then binds the column fields, which InitClass never sets on this path.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The field behind TestMessageColumn is set by InitClass or InitVars, and it is
            ''' Nothing before either one runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestMessageColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTestMessage
                End Get
            End Property
            
            ''' <summary>
            ''' Like the first table's Count, this counts every entry in Rows, including deleted
            ''' rows whose changes have not been accepted, and it is hidden from designer property
            ''' grids.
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
            ''' The cast depends on this table producing sp_EodLCDCheckBNDRow objects for its rows.
            ''' An index outside the range of Rows throws from the collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodLCDCheckBNDRow
                Get
                    Return CType(Me.Rows(index),sp_EodLCDCheckBNDRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These typed events fire only when the table's row-change overrides raise them with
            ''' the typed row and the action taken.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodLCDCheckBNDRowChanging As sp_EodLCDCheckBNDRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodLCDCheckBNDRowChanged As sp_EodLCDCheckBNDRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
