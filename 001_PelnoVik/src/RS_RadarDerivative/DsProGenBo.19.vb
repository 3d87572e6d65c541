' Defines two strongly typed DataTable classes nested in the DsProGenBo DataSet:
' spGetPortHoldingMatchDataTable with fourteen columns, and LorvoVexManualJournalTrnDataTable with
' seventeen column fields. InitClass creates the columns and their constraints. InitVars only
' looks them up again by name, so every path that gets its columns from elsewhere (Clone, the
' serialization constructor) must call InitVars before the column fields are usable. Row
' notifications from the base DataTable are re-raised as typed events, but only when a handler is
' attached. GetTypedTableSchema builds the XML schema type for a table and adds the DataSet's
' schema to the caller's schema set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_RadarDerivative
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class spGetPortHoldingMatchDataTable
            Inherits System.Data.TypedTableBase(Of spGetPortHoldingMatchRow)
            
            ''' <summary>
            ''' Cached references to this table's columns. InitClass sets them when it creates the
            ''' columns, and InitVars resets them by name lookup; a field stays Nothing if InitVars
            ''' finds no column of that name.
            ''' </summary>
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnqStockCode As System.Data.DataColumn
            
            ''' <summary>
            ''' This field and the next three refer to the table's Decimal columns; every other
            ''' column of this table holds strings.
            ''' </summary>
            Private columnAdjUFV As System.Data.DataColumn
            
            Private columnCurUFV As System.Data.DataColumn
            
            Private columnExtUFV As System.Data.DataColumn
            
            Private columnDiffCheck As System.Data.DataColumn
            
            Private columnExtFundCode As System.Data.DataColumn
            
            Private columnExtStockCode As System.Data.DataColumn
            
            Private columnFundName As System.Data.DataColumn
            
            Private columnStockName As System.Data.DataColumn
            
            Private columnSecDesc As System.Data.DataColumn
            
            Private columnStockCurrency As System.Data.DataColumn
            
            Private columnqProductType As System.Data.DataColumn
            
            ''' <summary>
            ''' Returns the cached field rather than searching Columns, so it is Nothing until
            ''' InitClass or InitVars has run on this instance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            ''' <summary>
            ''' MatchStatus is the last column created in InitClass, so it takes the last slot of
            ''' ItemArray.
            ''' </summary>
            Private columnMatchStatus As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property MatchStatusColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMatchStatus
                End Get
            End Property
            
            ''' <summary>
            ''' Reads Rows.Count, which includes rows marked Deleted until changes are accepted, so
            ''' it can exceed the number of rows a view shows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The cast cannot fail for rows created through this table, because NewRowFromBuilder
            ''' makes each row a spGetPortHoldingMatchRow. An index outside 0 to Count-1 makes the
            ''' Rows lookup throw; Item(0) on an empty table is one example.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spGetPortHoldingMatchRow
                Get
                    Return CType(Me.Rows(index),spGetPortHoldingMatchRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events fire only from the OnRow overrides below, after the base
            ''' DataTable's own event has been handled.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spGetPortHoldingMatchRowChanging As spGetPortHoldingMatchRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spGetPortHoldingMatchRowChanged As spGetPortHoldingMatchRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spGetPortHoldingMatchRowDeleting As spGetPortHoldingMatchRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spGetPortHoldingMatchRowDeleted As spGetPortHoldingMatchRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewspGetPortHoldingMatchRow on this table;
            ''' DataRowCollection.Add rejects a row that already belongs to a table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddspGetPortHoldingMatchRow(ByVal row As spGetPortHoldingMatchRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call. The parameters map by position to the
            ''' columns in the order InitClass creates them; for example, DiffCheck is the sixth
            ''' argument and lands in index 5.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddspGetPortHoldingMatchRow(ByVal qFundCode As String, ByVal qStockCode As String, ByVal AdjUFV As Decimal, ByVal CurUFV As Decimal, ByVal ExtUFV As Decimal, ByVal DiffCheck As Decimal, ByVal ExtFundCode As String, ByVal ExtStockCode As String, ByVal FundName As String, ByVal StockName As String, ByVal SecDesc As String, ByVal StockCurrency As String, ByVal qProductType As String, ByVal MatchStatus As String) As spGetPortHoldingMatchRow
                Dim rowspGetPortHoldingMatchRow As spGetPortHoldingMatchRow = CType(Me.NewRow,spGetPortHoldingMatchRow)
                ' The array order must match the column order in InitClass. Swapping two string
                ' arguments would store them in the wrong columns without any error.
                Dim columnValuesArray() As Object = New Object() {qFundCode, qStockCode, AdjUFV, CurUFV, ExtUFV, DiffCheck, ExtFundCode, ExtStockCode, FundName, StockName, SecDesc, StockCurrency, qProductType, MatchStatus}
                ' Values are set while the row is still detached, which is how the ReadOnly
                ' columns can receive values at all. Once the row is in the table, changing those
                ' columns throws. A string longer than its column's MaxLength (for example, a
                ' four-character StockCurrency) is rejected here.
                rowspGetPortHoldingMatchRow.ItemArray = columnValuesArray
                ' Adding the row raises the RowChanging and RowChanged notifications, which the
                ' overrides below pass on as typed events.
                Me.Rows.Add(rowspGetPortHoldingMatchRow)
                Return rowspGetPortHoldingMatchRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a fresh instance from CreateInstance, but that
            ''' instance's column fields are still Nothing. InitVars rebinds them by name; without
            ''' that step, every column property on the clone would return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The cast holds because CreateInstance returns this class.
                Dim cln As spGetPortHoldingMatchDataTable = CType(MyBase.Clone,spGetPortHoldingMatchDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this whenever it needs a new empty table of the same kind, such
            ''' as in Clone. This keeps the result typed instead of a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New spGetPortHoldingMatchDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each field to an existing column by name, without creating anything. The names
            ''' here must stay in step with the names given in InitClass, or the affected field
            ''' silently becomes Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnAdjUFV = MyBase.Columns("AdjUFV")
                Me.columnCurUFV = MyBase.Columns("CurUFV")
                Me.columnExtUFV = MyBase.Columns("ExtUFV")
                Me.columnDiffCheck = MyBase.Columns("DiffCheck")
                Me.columnExtFundCode = MyBase.Columns("ExtFundCode")
                Me.columnExtStockCode = MyBase.Columns("ExtStockCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnSecDesc = MyBase.Columns("SecDesc")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnMatchStatus = MyBase.Columns("MatchStatus")
            End Sub
            
            ''' <summary>
            ''' Creates each column in a fixed order, which defines the ItemArray positions used by
            ''' AddspGetPortHoldingMatchRow. It then applies the ReadOnly and MaxLength constraints.
            ''' Calling it on a table that already has these columns would fail on the duplicate
            ''' names.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New System.Data.DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnAdjUFV = New System.Data.DataColumn("AdjUFV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAdjUFV)
                Me.columnCurUFV = New System.Data.DataColumn("CurUFV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurUFV)
                Me.columnExtUFV = New System.Data.DataColumn("ExtUFV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtUFV)
                Me.columnDiffCheck = New System.Data.DataColumn("DiffCheck", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDiffCheck)
                Me.columnExtFundCode = New System.Data.DataColumn("ExtFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtFundCode)
                Me.columnExtStockCode = New System.Data.DataColumn("ExtStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtStockCode)
                Me.columnFundName = New System.Data.DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnStockName = New System.Data.DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnSecDesc = New System.Data.DataColumn("SecDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecDesc)
                Me.columnStockCurrency = New System.Data.DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnqProductType = New System.Data.DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnMatchStatus = New System.Data.DataColumn("MatchStatus", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMatchStatus)
                ' ReadOnly only blocks edits to rows already in the table; values are supplied
                ' before the row is added. MaxLength limits apply to the string columns only, so
                ' the four Decimal columns get no length setting.
                Me.columnqFundCode.ReadOnly = true
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.ReadOnly = true
                Me.columnqStockCode.MaxLength = 50
                Me.columnAdjUFV.ReadOnly = true
                Me.columnCurUFV.ReadOnly = true
                Me.columnExtUFV.ReadOnly = true
                Me.columnDiffCheck.ReadOnly = true
                Me.columnExtFundCode.ReadOnly = true
                Me.columnExtFundCode.MaxLength = 50
                Me.columnExtStockCode.ReadOnly = true
                Me.columnExtStockCode.MaxLength = 50
                ' FundName is the only column here left writable, so it is the one value that can
                ' change on a row after it has been added.
                Me.columnFundName.MaxLength = 350
                Me.columnStockName.ReadOnly = true
                Me.columnStockName.MaxLength = 200
                Me.columnSecDesc.ReadOnly = true
                Me.columnSecDesc.MaxLength = 500
                Me.columnStockCurrency.ReadOnly = true
                ' StockCurrency and qProductType allow at most 3 characters, and MatchStatus at
                ' most 2, so longer values are rejected when set.
                Me.columnStockCurrency.MaxLength = 3
                Me.columnqProductType.ReadOnly = true
                Me.columnqProductType.MaxLength = 3
                Me.columnMatchStatus.ReadOnly = true
                Me.columnMatchStatus.MaxLength = 2
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema. It must be filled and then passed
            ''' to AddspGetPortHoldingMatchRow to become part of Rows, and the ReadOnly columns can
            ''' only be set before that.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewspGetPortHoldingMatchRow() As spGetPortHoldingMatchRow
                Return CType(Me.NewRow,spGetPortHoldingMatchRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this to create rows, which is why every row in the table can
            ''' be cast to spGetPortHoldingMatchRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New spGetPortHoldingMatchRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to use when it creates arrays of this table's
            ''' rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spGetPortHoldingMatchRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first so the untyped RowChanged handlers run before the typed event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden delegate field is Nothing while no handler is attached, and in that
                ' case no typed event-args object is created.
                If (Not (Me.spGetPortHoldingMatchRowChangedEvent) Is Nothing) Then
                    RaiseEvent spGetPortHoldingMatchRowChanged(Me, New spGetPortHoldingMatchRowChangeEvent(CType(e.Row,spGetPortHoldingMatchRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Follows the same order as OnRowChanged: base notification first, then the typed
            ''' event with the same row and action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spGetPortHoldingMatchRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGetPortHoldingMatchRowChanging(Me, New spGetPortHoldingMatchRowChangeEvent(CType(e.Row,spGetPortHoldingMatchRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row has been marked Deleted; the row object is passed on unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spGetPortHoldingMatchRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spGetPortHoldingMatchRowDeleted(Me, New spGetPortHoldingMatchRowChangeEvent(CType(e.Row,spGetPortHoldingMatchRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the row is marked Deleted, so handlers still see it in its prior
            ''' state.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spGetPortHoldingMatchRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGetPortHoldingMatchRowDeleting(Me, New spGetPortHoldingMatchRowChangeEvent(CType(e.Row,spGetPortHoldingMatchRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that change at once. Unlike calling Delete
            ''' on the row, it leaves no Deleted row behind for a later update to send to a data
            ''' source.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemovespGetPortHoldingMatchRow(ByVal row As spGetPortHoldingMatchRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table. It is a sequence of any number of XML
            ''' Schema elements followed by exactly one DiffGram element, plus fixed attributes
            ''' naming the DataSet namespace and this table's type name. It also makes sure the
            ''' DataSet's own schema is in the set xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet is created only to read its Namespace and serializable schema; it
                ' holds no data.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue on MaxOccurs is how an unbounded count is written for
                ' XmlSchemaAny.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs is 1 and MaxOccurs keeps its default, so exactly one DiffGram element
                ' is expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed type name lets a reader of the schema tell which typed table the
                ' element stands for.
                attribute2.FixedValue = "spGetPortHoldingMatchDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for this target namespace, each one is
                ' compared with the DataSet schema before anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1 and serves as the reference
                        ' for every comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 lets the same stream be reused for each candidate
                            ' schema, so stale bytes from a longer earlier schema cannot remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for most non-matches; a
                            ' 4000-byte schema is never scanned against a 4012-byte one.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty on purpose: the condition itself advances
                                ' both streams one byte at a time. AndAlso stops reading once s1
                                ' reaches its end, so s2 is never read past its equal length.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the set
                                ' already holds this schema and it is not added again.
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
                ' Runs when the namespace was absent or no existing schema matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexManualJournalTrnDataTable
            Inherits System.Data.TypedTableBase(Of LorvoVexManualJournalTrnRow)
            
            ''' <summary>
            ''' Cached references to this table's seventeen columns, read back by the column
            ''' properties below.
            ''' </summary>
            Private columnGLKey As System.Data.DataColumn
            
            Private columnJournalID As System.Data.DataColumn
            
            Private columnGLCode As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnqCurrencyCode As System.Data.DataColumn
            
            Private columnAccDate As System.Data.DataColumn
            
            Private columnDescription As System.Data.DataColumn
            
            Private columnAmount As System.Data.DataColumn
            
            Private columnTrialBalanceRef As System.Data.DataColumn
            
            Private columnUnitPricingFlag As System.Data.DataColumn
            
            Private columnApprovalStatus As System.Data.DataColumn
            
            Private columnAppDtTime As System.Data.DataColumn
            
            Private columnAppOrRejBy As System.Data.DataColumn
            
            Private columnAutoPostFlag As System.Data.DataColumn
            
            Private columnBCC As System.Data.DataColumn
            
            Private columnKeyInDate As System.Data.DataColumn
            
            Private columnKeyInBy As System.Data.DataColumn
            
            ''' <summary>
            ''' TableName is set before the columns are built, and the build sits between BeginInit
            ''' and EndInit so the table treats it as one initialization step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexManualJournalTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another table, but not its columns or rows. The
            ''' table passed in must belong to a DataSet, since its DataSet's settings are read; a
            ''' table with no DataSet would throw here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Otherwise the new table keeps inheriting these
                ' settings from whichever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, so en-US against en-GB counts as a
                ' difference and is copied, while equal names are left to inherit.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used during deserialization: the base constructor restores the columns from the
            ''' serialized data, and InitVars then binds the fields to them. InitClass is not called
            ''' here, since the columns already exist.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' This and the following column properties return the cached fields, so they are
            ''' Nothing until the constructor or InitVars has bound them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property GLKeyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnGLKey
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property JournalIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnJournalID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property GLCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnGLCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AmountColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAmount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property TrialBalanceRefColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTrialBalanceRef
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property UnitPricingFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnitPricingFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ApprovalStatusColumn() As System.Data.DataColumn
                Get
                    Return Me.columnApprovalStatus
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AppDtTimeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAppDtTime
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AppOrRejByColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAppOrRejBy
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
