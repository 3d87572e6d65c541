' Defines a typed table in which each row is one period of an event, keyed by stock code,
' underlying code, event ID and period number. Each row also holds its dates, a trading-day count,
' several price levels as both a percentage and an absolute value, and who keyed it in and when.
' InitClass builds the columns and constraints and caches each DataColumn in a field, the column
' accessors read those fields, and InitVars rebinds the fields by name after Clone. Rows are added
' either as built row objects or as eighteen values placed by position, and are found through the
' four-column primary key. Row-change notifications from the base table are passed on again as
' typed events, and GetTypedTableSchema gives XML serialization a schema type for the table. A
' second table class starts with a constructor that names the table and runs InitClass between
' BeginInit and EndInit.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RenvaNor
Partial Public Class dsCALSAVODer
    Inherits DataSet
    
    Partial Public Class aaDerEventMngtCalsavoDataTable
        Inherits TypedTableBase(Of aaDerEventMngtCalsavoRow)
        
        ''' <summary>
        ''' Returns the cached Double column at ItemArray index 10; because Clone runs InitVars, a
        ''' cloned table hands out its own column object here, not the source table's.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlCallStrikePricePercColumn() As DataColumn
            Get
                Return Me.columnFlCallStrikePricePerc
            End Get
        End Property
        
        ''' <summary>
        ''' Non-null Double column at index 11, placed there by its position in InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlCallStrikePriceColumn() As DataColumn
            Get
                Return Me.columnFlCallStrikePrice
            End Get
        End Property
        
        ''' <summary>
        ''' Non-null Double column at index 12 of the row's ItemArray.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlKOPricePercColumn() As DataColumn
            Get
                Return Me.columnFlKOPricePerc
            End Get
        End Property
        
        ''' <summary>
        ''' Non-null Double column at index 13.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlKOPriceColumn() As DataColumn
            Get
                Return Me.columnFlKOPrice
            End Get
        End Property
        
        ''' <summary>
        ''' Non-null Double column at index 14.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlKIPricePercColumn() As DataColumn
            Get
                Return Me.columnFlKIPricePerc
            End Get
        End Property
        
        ''' <summary>
        ''' Non-null Double column at index 15, the last of the eight Double columns that start at
        ''' index 8.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlKIPriceColumn() As DataColumn
            Get
                Return Me.columnFlKIPrice
            End Get
        End Property
        
        ''' <summary>
        ''' Non-null String column at index 16, limited to 50 characters by InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Non-null Date column at index 17, the last column, so the value-based add takes it as
        ''' its final argument.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, so a row marked Deleted still counts until AcceptChanges
        ''' removes it; Browsable(false) keeps the property out of designer property grids.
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
        ''' Takes a zero-based position in Rows, so an index outside 0 to Count-1 throws from the
        ''' collection; the cast holds because NewRowFromBuilder creates every row as the typed
        ''' class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDerEventMngtCalsavoRow
            Get
                Return CType(Me.Rows(index),aaDerEventMngtCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The typed events wrap the base DataRowChangeEventArgs and carry the row already cast to
        ''' aaDerEventMngtCalsavoRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDerEventMngtCalsavoRowChanging As aaDerEventMngtCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after the base table has run its own RowChanged handling.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDerEventMngtCalsavoRowChanged As aaDerEventMngtCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row's current values can still be read.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDerEventMngtCalsavoRowDeleting As aaDerEventMngtCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted, after the row has entered the Deleted state.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDerEventMngtCalsavoRowDeleted As aaDerEventMngtCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that was already built, normally through NewaaDerEventMngtCalsavoRow. Add
        ''' throws if any non-null column is still DBNull, if the four key values repeat an existing
        ''' row, or if the row already belongs to a table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDerEventMngtCalsavoRow(ByVal row As aaDerEventMngtCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The parameter order is the column order from InitClass, so each argument lands at its
        ''' index. For example, PeriodNo goes to index 3 and KeyInDate to index 17.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDerEventMngtCalsavoRow(ByVal qStockCode As String, ByVal qUnderlyingCode As String, ByVal qEventID As String, ByVal PeriodNo As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal SettlementDate As Date, ByVal TradingDays As Integer, ByVal FlStrikePricePerc As Double, ByVal FlStrikePrice As Double, ByVal FlCallStrikePricePerc As Double, ByVal FlCallStrikePrice As Double, ByVal FlKOPricePerc As Double, ByVal FlKOPrice As Double, ByVal FlKIPricePerc As Double, ByVal FlKIPrice As Double, ByVal KeyInBy As String, ByVal KeyInDate As Date) As aaDerEventMngtCalsavoRow
            Dim rowaaDerEventMngtCalsavoRow As aaDerEventMngtCalsavoRow = CType(Me.NewRow,aaDerEventMngtCalsavoRow)
            ' The eighteen values must stay in the same order as the eighteen columns, because
            ' ItemArray assigns them by index, not by name.
            Dim columnValuesArray() As Object = New Object() {qStockCode, qUnderlyingCode, qEventID, PeriodNo, StartDate, EndDate, SettlementDate, TradingDays, FlStrikePricePerc, FlStrikePrice, FlCallStrikePricePerc, FlCallStrikePrice, FlKOPricePerc, FlKOPrice, FlKIPricePerc, FlKIPrice, KeyInBy, KeyInDate}
            ' Assigns every column in one step; a string over the 50-character MaxLength on the
            ' four limited columns is rejected here, before the row reaches the table.
            rowaaDerEventMngtCalsavoRow.ItemArray = columnValuesArray
            ' Add enforces the primary key, so a second row with the same stock code, underlying
            ' code, event ID and PeriodNo throws ConstraintException and is not added.
            Me.Rows.Add(rowaaDerEventMngtCalsavoRow)
            ' Returns the row already attached and in the Added state, so the caller can go on
            ' editing it in place.
            Return rowaaDerEventMngtCalsavoRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqStockCodeqUnderlyingCodeqEventIDPeriodNo(ByVal qStockCode As String, ByVal qUnderlyingCode As String, ByVal qEventID As String, ByVal PeriodNo As Integer) As aaDerEventMngtCalsavoRow
            ' Rows.Find searches the primary key set up by the constraint in InitClass and takes
            ' the key values in that constraint's column order (stock, underlying, event ID,
            ' period). It returns Nothing when no row matches, so callers must check before using
            ' the result.
            Return CType(Me.Rows.Find(New Object() {qStockCode, qUnderlyingCode, qEventID, PeriodNo}),aaDerEventMngtCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema only, not the rows, and builds the copy through
            ' CreateInstance, which makes this cast valid.
            Dim cln As aaDerEventMngtCalsavoDataTable = CType(MyBase.Clone,aaDerEventMngtCalsavoDataTable)
            ' Points the cached column fields at the clone's own columns, found by name, so the
            ' typed accessors and row properties of the clone do not refer to the source table.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base DataTable calls this when it makes copies, so Clone and Copy produce this
            ' typed class instead of a plain DataTable.
            Return New aaDerEventMngtCalsavoDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks each column up by name; if a table lacks a name, the lookup yields Nothing,
            ' the field becomes Nothing, and so does the matching column accessor.
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqUnderlyingCode = MyBase.Columns("qUnderlyingCode")
            Me.columnqEventID = MyBase.Columns("qEventID")
            Me.columnPeriodNo = MyBase.Columns("PeriodNo")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnEndDate = MyBase.Columns("EndDate")
            Me.columnSettlementDate = MyBase.Columns("SettlementDate")
            Me.columnTradingDays = MyBase.Columns("TradingDays")
            Me.columnFlStrikePricePerc = MyBase.Columns("FlStrikePricePerc")
            Me.columnFlStrikePrice = MyBase.Columns("FlStrikePrice")
            Me.columnFlCallStrikePricePerc = MyBase.Columns("FlCallStrikePricePerc")
            Me.columnFlCallStrikePrice = MyBase.Columns("FlCallStrikePrice")
            Me.columnFlKOPricePerc = MyBase.Columns("FlKOPricePerc")
            Me.columnFlKOPrice = MyBase.Columns("FlKOPrice")
            Me.columnFlKIPricePerc = MyBase.Columns("FlKIPricePerc")
            Me.columnFlKIPrice = MyBase.Columns("FlKIPrice")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added fixes each column's ItemArray index, used by
            ' AddaaDerEventMngtCalsavoRow.
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqUnderlyingCode = New DataColumn("qUnderlyingCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUnderlyingCode)
            Me.columnqEventID = New DataColumn("qEventID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventID)
            Me.columnPeriodNo = New DataColumn("PeriodNo", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodNo)
            Me.columnStartDate = New DataColumn("StartDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnEndDate = New DataColumn("EndDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDate)
            Me.columnSettlementDate = New DataColumn("SettlementDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettlementDate)
            Me.columnTradingDays = New DataColumn("TradingDays", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradingDays)
            Me.columnFlStrikePricePerc = New DataColumn("FlStrikePricePerc", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlStrikePricePerc)
            Me.columnFlStrikePrice = New DataColumn("FlStrikePrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlStrikePrice)
            Me.columnFlCallStrikePricePerc = New DataColumn("FlCallStrikePricePerc", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlCallStrikePricePerc)
            Me.columnFlCallStrikePrice = New DataColumn("FlCallStrikePrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlCallStrikePrice)
            Me.columnFlKOPricePerc = New DataColumn("FlKOPricePerc", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlKOPricePerc)
            Me.columnFlKOPrice = New DataColumn("FlKOPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlKOPrice)
            Me.columnFlKIPricePerc = New DataColumn("FlKIPricePerc", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlKIPricePerc)
            Me.columnFlKIPrice = New DataColumn("FlKIPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlKIPrice)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            ' Passing true makes this four-column unique constraint the table's primary key, which
            ' Rows.Find needs. For example, two rows with equal stock, underlying and event values
            ' but PeriodNo 1 and 2 can coexist, while a second row with PeriodNo 1 cannot.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqStockCode, Me.columnqUnderlyingCode, Me.columnqEventID, Me.columnPeriodNo}, true))
            ' Every one of the eighteen columns is set to refuse DBNull, so each one needs a value
            ' before a row can be added.
            Me.columnqStockCode.AllowDBNull = false
            ' Only the four String columns get a 50-character limit; the Date, Integer and Double
            ' columns have none.
            Me.columnqStockCode.MaxLength = 50
            Me.columnqUnderlyingCode.AllowDBNull = false
            Me.columnqUnderlyingCode.MaxLength = 50
            Me.columnqEventID.AllowDBNull = false
            Me.columnqEventID.MaxLength = 50
            Me.columnPeriodNo.AllowDBNull = false
            Me.columnStartDate.AllowDBNull = false
            Me.columnEndDate.AllowDBNull = false
            Me.columnSettlementDate.AllowDBNull = false
            Me.columnTradingDays.AllowDBNull = false
            Me.columnFlStrikePricePerc.AllowDBNull = false
            Me.columnFlStrikePrice.AllowDBNull = false
            Me.columnFlCallStrikePricePerc.AllowDBNull = false
            Me.columnFlCallStrikePrice.AllowDBNull = false
            Me.columnFlKOPricePerc.AllowDBNull = false
            Me.columnFlKOPrice.AllowDBNull = false
            Me.columnFlKIPricePerc.AllowDBNull = false
            Me.columnFlKIPrice.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDerEventMngtCalsavoRow() As aaDerEventMngtCalsavoRow
            ' Returns a detached row whose columns start as DBNull; the caller must fill all
            ' eighteen before AddaaDerEventMngtCalsavoRow(row), or the add fails on the non-null
            ' rule.
            Return CType(Me.NewRow,aaDerEventMngtCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Makes NewRow build the typed row. The CType casts in Item, AddaaDerEventMngtCalsavoRow
            ' and NewaaDerEventMngtCalsavoRow depend on this.
            Return New aaDerEventMngtCalsavoRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Reports the row class to the base table, which uses it when it builds arrays of
            ' rows, so those arrays hold the typed row.
            Return GetType(aaDerEventMngtCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handling runs first, so handlers on the plain RowChanged event see the
            ' change before handlers on the typed event.
            MyBase.OnRowChanged(e)
            ' The event's hidden backing field is Nothing when no handler is attached; testing it
            ' skips building event arguments nobody would receive.
            If (Not (Me.aaDerEventMngtCalsavoRowChangedEvent) Is Nothing) Then
                ' e.Action is passed through unchanged, so handlers can tell an add from a change,
                ' commit or rollback.
                RaiseEvent aaDerEventMngtCalsavoRowChanged(Me, New aaDerEventMngtCalsavoRowChangeEvent(CType(e.Row,aaDerEventMngtCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, fired before the change is applied; the base
            ' RowChanging handlers run first.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDerEventMngtCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDerEventMngtCalsavoRowChanging(Me, New aaDerEventMngtCalsavoRowChangeEvent(CType(e.Row,aaDerEventMngtCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Fired after deletion; a handler that reads the row's current column values would get
            ' DeletedRowInaccessibleException, so only the row's identity or Original values are
            ' usable.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDerEventMngtCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDerEventMngtCalsavoRowDeleted(Me, New aaDerEventMngtCalsavoRowChangeEvent(CType(e.Row,aaDerEventMngtCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Fired before deletion, while handlers can still read all of the row's values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDerEventMngtCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDerEventMngtCalsavoRowDeleting(Me, New aaDerEventMngtCalsavoRowChangeEvent(CType(e.Row,aaDerEventMngtCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDerEventMngtCalsavoRow(ByVal row As aaDerEventMngtCalsavoRow)
            ' Rows.Remove takes the row out at once instead of marking it Deleted, so no pending
            ' delete remains for later change processing, unlike calling Delete on the row.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds the complex type that XML serialization uses for the table; the
            ' XmlSchemaProvider attribute on the table class points at a method of this name.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A new dataset instance supplies the namespace and the full dataset schema used
            ' below.
            Dim ds As dsCALSAVODer = New dsCALSAVODer()
            ' This wildcard accepts any number of elements (zero up to Decimal.MaxValue) from the
            ' XML Schema namespace, so an inline schema may appear; Lax means they are checked
            ' only when a definition is known.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' This second wildcard is for the diffgram namespace; MinOccurs 1 with MaxOccurs left
            ' at its default of 1 requires exactly one such element.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed-value attributes carry the dataset namespace and the table type name, so a
            ' serialized instance must state exactly these values.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDerEventMngtCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A byte comparison is only needed when the set already holds schemas for the same
            ' target namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once to s1, and each existing candidate is
                    ' written in turn to s2.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Clears s2 so that each candidate is compared without leftover bytes from
                        ' the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different length cannot match, which skips the byte loop.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Compares byte by byte and stops at the first difference or at the
                            ' end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the type is
                            ' returned without adding a duplicate schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on the early return and on any
                    ' exception.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is new or no existing schema matched byte for byte; the
            ' schema is then added alongside any others for that namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDerSecurityPdfDataTable
        Inherits TypedTableBase(Of aaDerSecurityPdfRow)
        
        ''' <summary>
        ''' Builds an empty table with its schema in place and ready to take rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass runs.
            Me.TableName = "aaDerSecurityPdf"
            ' BeginInit and EndInit bracket InitClass, so the table finishes its initialization
            ' once, after the columns and constraints are in place.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
End Namespace
