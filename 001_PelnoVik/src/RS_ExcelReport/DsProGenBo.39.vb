' Defines two strongly typed tables nested in the DsProGenBo DataSet, each giving named column
' accessors, typed row indexing, and row creation, adding, removal and cloning. Column references
' are cached in fields that are filled two ways: InitClass creates the columns with their types
' and limits, and InitVars finds them again by name after a clone or deserialization, so the names
' used in both places must agree. The row-event overrides pass the base DataTable notifications on
' as typed events, and only when a handler is attached. GetTypedTableSchema gives XML
' serialization a schema for the table and adds the DataSet schema to the caller's set unless a
' byte-for-byte copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class sp_EodExchangeCheckDCIDataTable
            Inherits System.Data.TypedTableBase(Of sp_EodExchangeCheckDCIRow)
            
            ''' <summary>
            ''' Each column accessor returns the DataColumn cached by InitClass or InitVars, so it
            ''' gives a direct reference instead of a name lookup on every use.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurrencyPairColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCurrencyPair
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PassFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPassFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MessageColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMessage
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FXSourceColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFXSource
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count also counts rows marked Deleted until AcceptChanges removes them.
            ''' Browsable(false) hides the property from designer property grids.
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
            ''' The index is zero-based into Rows, and an out-of-range index throws. The cast
            ''' succeeds because NewRowFromBuilder makes every row in this table a
            ''' sp_EodExchangeCheckDCIRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodExchangeCheckDCIRow
                Get
                    Return CType(Me.Rows(index),sp_EodExchangeCheckDCIRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The row must come from this table's Newsp_EodExchangeCheckDCIRow. Adding a row that
            ''' already belongs to a table throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodExchangeCheckDCIRow(ByVal row As sp_EodExchangeCheckDCIRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a new row, fills all five columns in one step, and attaches it to the table.
            ''' For example, ("ABC", "DEF", 1, "text", 2) gives a row whose PassFlag is 1 and
            ''' FXSource is 2.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodExchangeCheckDCIRow(ByVal StockCurrency As String, ByVal CurrencyPair As String, ByVal PassFlag As Integer, ByVal Message As String, ByVal FXSource As Short) As sp_EodExchangeCheckDCIRow
                Dim rowsp_EodExchangeCheckDCIRow As sp_EodExchangeCheckDCIRow = CType(Me.NewRow,sp_EodExchangeCheckDCIRow)
                ' The array order must match the order in which InitClass adds the columns,
                ' because ItemArray assigns values by position.
                Dim columnValuesArray() As Object = New Object() {StockCurrency, CurrencyPair, PassFlag, Message, FXSource}
                ' Values are assigned while the row is still detached, which is why the ReadOnly
                ' PassFlag and Message columns can be filled here. A string longer than its
                ' column's MaxLength makes the assignment throw.
                rowsp_EodExchangeCheckDCIRow.ItemArray = columnValuesArray
                ' This step makes the row part of the table and raises the RowChanging and
                ' RowChanged events with action Add.
                Me.Rows.Add(rowsp_EodExchangeCheckDCIRow)
                Return rowsp_EodExchangeCheckDCIRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the schema without the data and gets its instance from
                ' CreateInstance.
                Dim cln As sp_EodExchangeCheckDCIDataTable = CType(MyBase.Clone,sp_EodExchangeCheckDCIDataTable)
                ' Points the cached column fields at the clone's own columns, so accessors on the
                ' clone do not return columns of the source table.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Lets the base class produce this typed table instead of a plain DataTable when
                ' it clones or copies.
                Return New sp_EodExchangeCheckDCIDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnCurrencyPair = MyBase.Columns("CurrencyPair")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnMessage = MyBase.Columns("Message")
                Me.columnFXSource = MyBase.Columns("FXSource")
            End Sub
            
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
                ' Assigning a string longer than 3 characters to these columns, or longer than 130
                ' to Message, throws an exception.
                Me.columnStockCurrency.MaxLength = 3
                Me.columnCurrencyPair.MaxLength = 3
                ' Read-only columns can be set while a row is detached. Changing them after the
                ' row has been added to the table throws.
                Me.columnPassFlag.ReadOnly = true
                Me.columnMessage.ReadOnly = true
                Me.columnMessage.MaxLength = 130
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodExchangeCheckDCIRow() As sp_EodExchangeCheckDCIRow
                Return CType(Me.NewRow,sp_EodExchangeCheckDCIRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Called by the base NewRow. Building the typed row here is what makes the casts
                ' in Item and Newsp_EodExchangeCheckDCIRow succeed.
                Return New sp_EodExchangeCheckDCIRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type to use when it creates arrays of this
                ' table's rows.
                Return GetType(sp_EodExchangeCheckDCIRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base handlers run before the typed event. The Nothing check on the event's
                ' backing delegate skips building event arguments when nobody is subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_EodExchangeCheckDCIRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_EodExchangeCheckDCIRowChanged(Me, New sp_EodExchangeCheckDCIRowChangeEvent(CType(e.Row,sp_EodExchangeCheckDCIRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Runs before the change is final. Handlers of the typed event see the row with
                ' the pending change.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_EodExchangeCheckDCIRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_EodExchangeCheckDCIRowChanging(Me, New sp_EodExchangeCheckDCIRowChangeEvent(CType(e.Row,sp_EodExchangeCheckDCIRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' After deletion, the row's values can be read only through
                ' DataRowVersion.Original. Reading the current version throws.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_EodExchangeCheckDCIRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_EodExchangeCheckDCIRowDeleted(Me, New sp_EodExchangeCheckDCIRowChangeEvent(CType(e.Row,sp_EodExchangeCheckDCIRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Runs before the row is marked Deleted, so its current values can still be read
                ' here.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_EodExchangeCheckDCIRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_EodExchangeCheckDCIRowDeleting(Me, New sp_EodExchangeCheckDCIRowChangeEvent(CType(e.Row,sp_EodExchangeCheckDCIRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodExchangeCheckDCIRow(ByVal row As sp_EodExchangeCheckDCIRow)
                ' Rows.Remove takes the row out at once and keeps no Deleted state, unlike Delete.
                ' A later data-adapter Update therefore does not see it as a deletion.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet, used only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue as MaxOccurs means no upper bound.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Exactly one diffgram element is required, because MaxOccurs keeps its default of
                ' 1.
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
                ' The DataSet schema must be in xs for the table type to resolve. The steps below
                ' avoid adding it a second time.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When schemas are already registered under the same target namespace, each one is
                ' written out and compared with the DataSet schema. An identical one means nothing
                ' needs to be added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once, and every candidate is compared
                        ' against these bytes.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is reused for each candidate, so it is truncated before the next
                            ' schema is written into it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose byte lengths differ are skipped without a byte
                            ' comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together while their bytes agree. Because
                                ' the lengths are equal, s2 cannot run out before s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the method returns
                                ' without changing xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early Return inside the loop, so both
                        ' streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no registered schema compared equal.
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
            ''' Cached reference to the TestMessage column, returned by TestMessageColumn.
            ''' </summary>
            Private columnTestMessage As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_EodLCDCheckBND"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names rather than as objects.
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
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base class restores the columns from the serialized data, and InitVars then
                ' points the cached field at them.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestMessageColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTestMessage
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count also counts rows marked Deleted until changes are accepted.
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
            ''' The index is zero-based, and an index out of range throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodLCDCheckBNDRow
                Get
                    Return CType(Me.Rows(index),sp_EodLCDCheckBNDRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of RowChanging, whose handlers receive a sp_EodLCDCheckBNDRow
            ''' instead of a plain DataRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodLCDCheckBNDRowChanging As sp_EodLCDCheckBNDRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowChanged, raised after a change to a row of this table is
            ''' complete.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodLCDCheckBNDRowChanged As sp_EodLCDCheckBNDRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
