' Defines typed DataTable classes nested in the DsProGenBo DataSet: one holds fund and stock
' holding match rows over fourteen columns, and a second, named LorvoVexManualJournalTrnDataTable,
' exposes journal-style columns. InitClass builds the columns, and InitVars rebinds the column
' fields by name after cloning or deserialization. Both of them feed the column accessors,
' AddspGetPortHoldingMatchRow and the row casts. NewRowFromBuilder makes every NewRow call produce
' the typed row class. The OnRow* overrides relay base change events as typed events.
' GetTypedTableSchema supplies the XML schema used for serialization and adds the DataSet schema
' to the caller's set only when a byte-identical copy is not already there.
Option Strict Off
Option Explicit On

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spGetPortHoldingMatchDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetPortHoldingMatchRow)
        
        ''' <summary>
        ''' Returns the field assigned by InitClass or InitVars, so it refers to whichever column
        ''' object this table instance currently owns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MatchStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatchStatus
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count; Browsable(false) keeps it out of designer property grids so it
        ''' is not mistaken for a column.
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
        ''' Cast is safe in practice because NewRowFromBuilder makes every row of this table a
        ''' spGetPortHoldingMatchRow; an index outside 0 to Count-1 throws from the underlying Rows
        ''' indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spGetPortHoldingMatchRow
            Get
                Return CType(Me.Rows(index),spGetPortHoldingMatchRow)
            End Get
        End Property
        
        ''' <summary>
        ''' This and the three events below are raised only from the OnRowChanging, OnRowChanged,
        ''' OnRowDeleting and OnRowDeleted overrides, after the base handlers run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spGetPortHoldingMatchRowChanging As spGetPortHoldingMatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spGetPortHoldingMatchRowChanged As spGetPortHoldingMatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spGetPortHoldingMatchRowDeleting As spGetPortHoldingMatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spGetPortHoldingMatchRowDeleted As spGetPortHoldingMatchRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewspGetPortHoldingMatchRow on this table and must not already
        ''' belong to a table, or Rows.Add rejects it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspGetPortHoldingMatchRow(ByVal row As spGetPortHoldingMatchRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are placed by position, so the parameter order must match the column order fixed
        ''' in InitClass: the third argument, AdjUFV, lands at index 2, which is the AdjUFV column.
        ''' The values are set on the detached row before it is added, which is why read-only
        ''' columns can still be filled here. A string longer than its column's MaxLength is
        ''' rejected; for example, a three-character MatchStatus exceeds the limit of 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspGetPortHoldingMatchRow(ByVal qFundCode As String, ByVal qStockCode As String, ByVal AdjUFV As Decimal, ByVal CurUFV As Decimal, ByVal ExtUFV As Decimal, ByVal DiffCheck As Decimal, ByVal ExtFundCode As String, ByVal ExtStockCode As String, ByVal FundName As String, ByVal StockName As String, ByVal SecDesc As String, ByVal StockCurrency As String, ByVal qProductType As String, ByVal MatchStatus As String) As spGetPortHoldingMatchRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row cannot fail.
            Dim rowspGetPortHoldingMatchRow As spGetPortHoldingMatchRow = CType(Me.NewRow,spGetPortHoldingMatchRow)
            Dim columnValuesArray() As Object = New Object() {qFundCode, qStockCode, AdjUFV, CurUFV, ExtUFV, DiffCheck, ExtFundCode, ExtStockCode, FundName, StockName, SecDesc, StockCurrency, qProductType, MatchStatus}
            rowspGetPortHoldingMatchRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspGetPortHoldingMatchRow)
            Return rowspGetPortHoldingMatchRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance from CreateInstance. InitVars then
        ''' points the column fields at the clone's own columns, so accessors on the clone do not
        ''' return columns of another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spGetPortHoldingMatchDataTable = CType(MyBase.Clone,spGetPortHoldingMatchDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base Clone and Copy produce this typed table rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spGetPortHoldingMatchDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by the exact name used in InitClass; a name that is not present
        ''' leaves its field as Nothing, and that column's accessor then returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        ''' The order in which columns are added sets their ordinals, and the value array in
        ''' AddspGetPortHoldingMatchRow depends on that order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnAdjUFV = New Global.System.Data.DataColumn("AdjUFV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdjUFV)
            Me.columnCurUFV = New Global.System.Data.DataColumn("CurUFV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurUFV)
            Me.columnExtUFV = New Global.System.Data.DataColumn("ExtUFV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtUFV)
            Me.columnDiffCheck = New Global.System.Data.DataColumn("DiffCheck", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiffCheck)
            Me.columnExtFundCode = New Global.System.Data.DataColumn("ExtFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtFundCode)
            Me.columnExtStockCode = New Global.System.Data.DataColumn("ExtStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtStockCode)
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnSecDesc = New Global.System.Data.DataColumn("SecDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecDesc)
            Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnMatchStatus = New Global.System.Data.DataColumn("MatchStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchStatus)
            ' Every column except FundName is marked read-only, so once a row is in the table only
            ' FundName can be changed. MaxLength limits apply to the string columns only.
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
            ' FundName gets a length limit but no ReadOnly flag, making it the one editable field
            ' after a row is added.
            Me.columnFundName.MaxLength = 350
            Me.columnStockName.ReadOnly = true
            Me.columnStockName.MaxLength = 200
            Me.columnSecDesc.ReadOnly = true
            Me.columnSecDesc.MaxLength = 500
            Me.columnStockCurrency.ReadOnly = true
            ' StockCurrency and qProductType both cap at 3 characters and MatchStatus at 2, so
            ' longer codes are rejected when assigned.
            Me.columnStockCurrency.MaxLength = 3
            Me.columnqProductType.ReadOnly = true
            Me.columnqProductType.MaxLength = 3
            Me.columnMatchStatus.ReadOnly = true
            Me.columnMatchStatus.MaxLength = 2
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema; it is not counted in Rows until passed
        ''' to AddspGetPortHoldingMatchRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspGetPortHoldingMatchRow() As spGetPortHoldingMatchRow
            Return CType(Me.NewRow,spGetPortHoldingMatchRow)
        End Function
        
        ''' <summary>
        ''' Called by the base class whenever a row object is needed, including NewRow and loading.
        ''' It is what makes every row in this table the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spGetPortHoldingMatchRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type to expect, matching NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spGetPortHoldingMatchRow)
        End Function
        
        ''' <summary>
        ''' spGetPortHoldingMatchRowChangedEvent is the backing delegate Visual Basic creates for
        ''' the event; checking it skips building the event args when no handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spGetPortHoldingMatchRowChangedEvent) Is Nothing) Then
                RaiseEvent spGetPortHoldingMatchRowChanged(Me, New spGetPortHoldingMatchRowChangeEvent(CType(e.Row,spGetPortHoldingMatchRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is committed, so a handler sees the row with the pending action
        ''' in e.Action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spGetPortHoldingMatchRowChangingEvent) Is Nothing) Then
                RaiseEvent spGetPortHoldingMatchRowChanging(Me, New spGetPortHoldingMatchRowChangeEvent(CType(e.Row,spGetPortHoldingMatchRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' After deletion the row is in the Deleted state, so handlers should not read its current
        ''' values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spGetPortHoldingMatchRowDeletedEvent) Is Nothing) Then
                RaiseEvent spGetPortHoldingMatchRowDeleted(Me, New spGetPortHoldingMatchRowChangeEvent(CType(e.Row,spGetPortHoldingMatchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spGetPortHoldingMatchRowDeletingEvent) Is Nothing) Then
                RaiseEvent spGetPortHoldingMatchRowDeleting(Me, New spGetPortHoldingMatchRowChangeEvent(CType(e.Row,spGetPortHoldingMatchRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove drops the row from the table entirely, unlike Delete, which leaves a Deleted
        ''' row that still shows up in change tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespGetPortHoldingMatchRow(ByVal row As spGetPortHoldingMatchRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the complex type that represents this table in XML. It holds a sequence of any
        ''' number of XML Schema elements followed by one required diffgram element, both processed
        ''' laxly. Fixed attributes record the DataSet namespace and this table's type name. Before
        ''' returning, it makes sure the DataSet's own schema is present in xs exactly once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spGetPortHoldingMatchDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas already registered under the same target namespace can duplicate the
            ' DataSet schema, so the byte comparison below runs only in that case.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once, and each candidate is serialized in
                    ' turn into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated first to drop the
                        ' bytes of the previous schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different byte length cannot be identical, so those
                        ' candidates are skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together and stops at the end of s1 or at the
                            ' first differing byte. If two 1200-byte schemas differ at byte 40,
                            ' the loop stops with s1.Position at 41, short of 1200.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already registered and the type is returned without adding a
                            ' duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early Return above, so both memory streams
                    ' are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no registered schema under that namespace was byte-identical, or when
            ' none existed, so the DataSet schema is added once here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexManualJournalTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexManualJournalTrnRow)
        
        ''' <summary>
        ''' Sets the table name first, then builds the columns between BeginInit and EndInit, so the
        ''' table stays in initialization mode while its schema is assembled.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LorvoVexManualJournalTrn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an existing table, which must belong to a DataSet because
        ''' table.DataSet is dereferenced.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value, so inherited settings are not pinned as explicit ones. Locales
            ' are compared by culture name string.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally because they are not inherited
            ' from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores columns and rows from the serialized data. InitVars must
        ''' then bind the column fields, or the column accessors would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' This and the column accessors below return the fields that InitVars binds, so after
        ''' Clone or deserialization they refer to the current instance's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JournalIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJournalID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccDateColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the column object itself, not a date value; read a row's value through
                ' that row.
                Return Me.columnAccDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                ' As with every accessor here, this gives the column for building expressions,
                ' sorts or filters, not the data of any row.
                Return Me.columnAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrialBalanceRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrialBalanceRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitPricingFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitPricingFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ApprovalStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApprovalStatus
            End Get
        End Property
        
        ''' <summary>
        ''' Like the other accessors, this can be Nothing if InitVars finds no column by its name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AppDtTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppDtTime
            End Get
        End Property
        
        ''' <summary>
        ''' Last column accessor of this table, and like the others it only reads its bound field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AppOrRejByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppOrRejBy
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
