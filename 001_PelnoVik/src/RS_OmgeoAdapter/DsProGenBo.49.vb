' Defines two strongly typed DataTable classes nested inside the DsProGenBo DataSet, each holding
' rows of its own row type and exposing typed columns, an indexer and typed row events. In the
' first table, InitClass builds five columns and sets their length and read-only limits. InitVars
' later re-points the column fields by name after a clone or deserialization. Rows are created
' through NewRowFromBuilder, so every row can be cast to the typed row class, and the base row
' events are re-raised as typed events. A shared schema-provider method builds the XML schema type
' for the table and registers the DataSet schema in the caller's set once.
Option Strict Off
Option Explicit On

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_EodExchangeCheckDCIDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_EodExchangeCheckDCIRow)
            
            ''' <summary>
            ''' Returns the field set by InitClass when the columns are built, or by InitVars when
            ''' they are looked up by name; the same holds for the four column properties that
            ''' follow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurrencyPairColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCurrencyPair
                End Get
            End Property
            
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FXSourceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFXSource
                End Get
            End Property
            
            ''' <summary>
            ''' Same value as Rows.Count. Browsable(false) keeps it out of designer property grids
            ''' so it is not confused with table properties.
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
            ''' Rows(index) throws for an index outside 0 to Count - 1. The cast cannot fail,
            ''' because NewRowFromBuilder makes every row of this table a sp_EodExchangeCheckDCIRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodExchangeCheckDCIRow
                Get
                    Return CType(Me.Rows(index),sp_EodExchangeCheckDCIRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The row should come from Newsp_EodExchangeCheckDCIRow on this same table.
            ''' DataRowCollection.Add rejects a row that already belongs to this or another table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodExchangeCheckDCIRow(ByVal row As sp_EodExchangeCheckDCIRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodExchangeCheckDCIRow(ByVal StockCurrency As String, ByVal CurrencyPair As String, ByVal PassFlag As Integer, ByVal Message As String, ByVal FXSource As Short) As sp_EodExchangeCheckDCIRow
                ' NewRow goes through NewRowFromBuilder, which is why this cast to the typed row
                ' is valid.
                Dim rowsp_EodExchangeCheckDCIRow As sp_EodExchangeCheckDCIRow = CType(Me.NewRow,sp_EodExchangeCheckDCIRow)
                ' The array order must match the column order created in InitClass. For example,
                ' ("USD", "EUR", 1, "ok", 2) stores StockCurrency = USD, CurrencyPair = EUR,
                ' PassFlag = 1, Message = ok and FXSource = 2.
                Dim columnValuesArray() As Object = New Object() {StockCurrency, CurrencyPair, PassFlag, Message, FXSource}
                ' All values are set while the row is still detached, and only then is it added. A
                ' string longer than its column's MaxLength, such as a four-character
                ' StockCurrency, is rejected by the column.
                rowsp_EodExchangeCheckDCIRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_EodExchangeCheckDCIRow)
                Return rowsp_EodExchangeCheckDCIRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into an instance made by CreateInstance.
                ' InitVars then points the column fields at the clone's own columns, so the column
                ' properties of the clone do not return columns of the source table.
                Dim cln As sp_EodExchangeCheckDCIDataTable = CType(MyBase.Clone,sp_EodExchangeCheckDCIDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Called by the base DataTable when it needs a fresh instance, for example during
                ' Clone, so the copy has this derived type rather than a plain DataTable.
                Return New sp_EodExchangeCheckDCIDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks up each column by name in the existing Columns collection instead of
                ' creating it. A name that is not present leaves the field as Nothing rather than
                ' throwing.
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnCurrencyPair = MyBase.Columns("CurrencyPair")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnMessage = MyBase.Columns("Message")
                Me.columnFXSource = MyBase.Columns("FXSource")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls fixes the column order, and so the ItemArray
                ' order used by the Add overload that takes values.
                Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnCurrencyPair = New Global.System.Data.DataColumn("CurrencyPair", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrencyPair)
                Me.columnPassFlag = New Global.System.Data.DataColumn("PassFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnMessage = New Global.System.Data.DataColumn("Message", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMessage)
                Me.columnFXSource = New Global.System.Data.DataColumn("FXSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFXSource)
                ' Both currency-code columns accept at most three characters. Longer values are
                ' refused when assigned.
                Me.columnStockCurrency.MaxLength = 3
                Me.columnCurrencyPair.MaxLength = 3
                ' PassFlag and Message are marked read-only, so they cannot be edited once a row
                ' holds values. Message also allows at most 130 characters.
                Me.columnPassFlag.ReadOnly = true
                Me.columnMessage.ReadOnly = true
                Me.columnMessage.MaxLength = 130
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodExchangeCheckDCIRow() As sp_EodExchangeCheckDCIRow
                ' Returns a detached row holding default values. The caller fills it and then
                ' passes it to the Add overload that takes a row.
                Return CType(Me.NewRow,sp_EodExchangeCheckDCIRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row the table creates, whether through NewRow, loading or merging, is
                ' built here. This is what makes the typed casts elsewhere in the class valid.
                Return New sp_EodExchangeCheckDCIRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class it stores, matching the type built in
                ' NewRowFromBuilder.
                Return GetType(sp_EodExchangeCheckDCIRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so the untyped RowChanged handlers are notified
                ' before the typed event. With no handler attached, RaiseEvent does nothing.
                MyBase.OnRowChanged(e)
                RaiseEvent sp_EodExchangeCheckDCIRowChanged(Me, New sp_EodExchangeCheckDCIRowChangeEvent(CType(e.Row,sp_EodExchangeCheckDCIRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The same ordering applies to the changing, deleted and deleting events: base
                ' notification first, then the typed event carrying the same row and action.
                MyBase.OnRowChanging(e)
                RaiseEvent sp_EodExchangeCheckDCIRowChanging(Me, New sp_EodExchangeCheckDCIRowChangeEvent(CType(e.Row,sp_EodExchangeCheckDCIRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_EodExchangeCheckDCIRowDeleted(Me, New sp_EodExchangeCheckDCIRowChangeEvent(CType(e.Row,sp_EodExchangeCheckDCIRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_EodExchangeCheckDCIRowDeleting(Me, New sp_EodExchangeCheckDCIRowChangeEvent(CType(e.Row,sp_EodExchangeCheckDCIRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodExchangeCheckDCIRow(ByVal row As sp_EodExchangeCheckDCIRow)
                ' DataRowCollection.Remove takes the row out of the table entirely rather than
                ' marking it Deleted. A later adapter update therefore will not treat it as a row
                ' to delete.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Called through XmlSchemaProviderAttribute when the table is serialized as XML. It
            ''' returns a complex type with wildcard content and two fixed attributes, and adds the
            ''' DataSet schema to xs unless a byte-identical schema is already there for the same
            ''' target namespace.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance is created only to read its Namespace and
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for an unbounded maxOccurs, so any number of schema
                ' elements may appear, including none since MinOccurs is 0.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Exactly one diffgram element is required at minimum, with lax validation of its
                ' content.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_EodExchangeCheckDCIDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for this target namespace is a duplicate
                ' check needed. Otherwise the schema is simply added below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. Each candidate schema is
                        ' then written into s2 and compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is cleared for each candidate, so bytes left over from a
                            ' previous, longer schema cannot affect the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot be identical, so the
                            ' byte loop runs only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the end of s1 or at the
                                ' first differing byte. The loop body is empty because ReadByte
                                ' itself advances both positions.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. An identical
                                ' schema is already registered, so the type is returned without
                                ' adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached only when no identical schema was found, either because the namespace
                ' was absent or because every candidate differed.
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
            Inherits Global.System.Data.TypedTableBase(Of sp_EodLCDCheckBNDRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass so column setup is treated as one
                ' initialization step.
                MyBase.New
                Me.TableName = "sp_EodLCDCheckBND"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' Copies table-level settings only, not columns or rows. The source table must
                ' belong to a DataSet, because its DataSet properties are read in each comparison.
                Me.TableName = table.TableName
                ' A setting is copied only when the table overrides the DataSet's value, so a
                ' table that inherits the DataSet setting keeps inheriting it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two distinct CultureInfo objects
                ' for the same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since they have no
                ' DataSet-level counterpart to inherit from.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor rebuilds the table from the serialized data first. InitVars
                ' is called only afterwards, because it works on the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestMessageColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the column field for TestMessage. It is Nothing until the table's
                    ' initialization code has assigned it.
                    Return Me.columnTestMessage
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Mirrors Rows.Count and is hidden from designer property grids, as in the
                    ' first table.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodLCDCheckBNDRow
                Get
                    ' Casts the row at index to the typed row class. An out-of-range index throws
                    ' from Rows.
                    Return CType(Me.Rows(index),sp_EodLCDCheckBNDRow)
                End Get
            End Property
            
            ''' <summary>
            ''' A typed counterpart to the base row-changing notification. Handlers receive the row
            ''' as sp_EodLCDCheckBNDRow rather than as a plain DataRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodLCDCheckBNDRowChanging As sp_EodLCDCheckBNDRowChangeEventHandler
            
            ''' <summary>
            ''' A typed counterpart to the base row-changed notification, with the same
            ''' sp_EodLCDCheckBNDRowChangeEventHandler signature as the changing event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodLCDCheckBNDRowChanged As sp_EodLCDCheckBNDRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
