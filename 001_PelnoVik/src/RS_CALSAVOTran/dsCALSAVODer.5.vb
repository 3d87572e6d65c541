' Holds one typed table of rows keyed by stock code, underlying code, event ID and period number,
' and starts the declaration of a second table. InitClass builds the eighteen columns, their
' limits and a four-column primary key, and InitVars rebinds the column fields by name after
' Clone. Rows are made through NewRowFromBuilder, added positionally or as objects, looked up with
' Find on the composite key, and their base change and delete notifications are raised again as
' typed events. GetTypedTableSchema supplies the XML schema type for this table and adds the
' dataset schema to the caller's set unless a byte-identical copy is already there. The second
' table's constructor sets its name and runs its InitClass between BeginInit and EndInit.
Option Strict Off
Option Explicit On


Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVODer
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDerEventMngtCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDerEventMngtCalsavoRow)
        
        ''' <summary>
        ''' The column accessors return the DataColumn fields that InitClass creates and InitVars
        ''' rebinds by name, so code can reach a column without a string lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlCallStrikePricePercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlCallStrikePricePerc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlCallStrikePriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlCallStrikePrice
            End Get
        End Property
        
        ''' <summary>
        ''' The KO and KI price columns come in pairs, a percentage and a price, each a non-null
        ''' Double set in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlKOPricePercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlKOPricePerc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlKOPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlKOPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlKIPricePercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlKIPricePerc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlKIPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlKIPrice
            End Get
        End Property
        
        ''' <summary>
        ''' KeyInBy is a non-null string column capped at 50 characters in InitClass, and KeyInDate
        ''' is a non-null Date column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count still includes rows marked Deleted until AcceptChanges removes them,
                ' so Count can be larger than the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDerEventMngtCalsavoRow
            Get
                ' The cast holds because NewRowFromBuilder builds every row as this type. An index
                ' outside 0 to Count-1 throws IndexOutOfRangeException from the Rows collection.
                Return CType(Me.Rows(index),aaDerEventMngtCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events mirror the base DataTable row events, with the row already cast to
        ''' aaDerEventMngtCalsavoRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDerEventMngtCalsavoRowChanging As aaDerEventMngtCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged below, after the base handler has run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDerEventMngtCalsavoRowChanged As aaDerEventMngtCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row's values can still be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDerEventMngtCalsavoRowDeleting As aaDerEventMngtCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the base table has handled the deletion.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDerEventMngtCalsavoRowDeleted As aaDerEventMngtCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDerEventMngtCalsavoRow(ByVal row As aaDerEventMngtCalsavoRow)
            ' Rows.Add checks Constraint1 and the non-null rules at this point. A duplicate key
            ' throws ConstraintException, and a row that belongs to another table throws
            ' ArgumentException.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDerEventMngtCalsavoRow( _
                    ByVal qStockCode As String,  _
                    ByVal qUnderlyingCode As String,  _
                    ByVal qEventID As String,  _
                    ByVal PeriodNo As Integer,  _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal SettlementDate As Date,  _
                    ByVal TradingDays As Integer,  _
                    ByVal FlStrikePricePerc As Double,  _
                    ByVal FlStrikePrice As Double,  _
                    ByVal FlCallStrikePricePerc As Double,  _
                    ByVal FlCallStrikePrice As Double,  _
                    ByVal FlKOPricePerc As Double,  _
                    ByVal FlKOPrice As Double,  _
                    ByVal FlKIPricePerc As Double,  _
                    ByVal FlKIPrice As Double,  _
                    ByVal KeyInBy As String,  _
                    ByVal KeyInDate As Date) As aaDerEventMngtCalsavoRow
            ' NewRow goes through NewRowFromBuilder, so this cast always succeeds and the row
            ' starts detached.
            Dim rowaaDerEventMngtCalsavoRow As aaDerEventMngtCalsavoRow = CType(Me.NewRow,aaDerEventMngtCalsavoRow)
            ' The array order must match the column order in InitClass, with qStockCode at index 0
            ' and KeyInDate at index 17. Reordering either side puts values into the wrong
            ' columns, and a value of the wrong type throws during the ItemArray assignment.
            Dim columnValuesArray() As Object = New Object() {qStockCode, qUnderlyingCode, qEventID, PeriodNo, StartDate, EndDate, SettlementDate, TradingDays, FlStrikePricePerc, FlStrikePrice, FlCallStrikePricePerc, FlCallStrikePrice, FlKOPricePerc, FlKOPrice, FlKIPricePerc, FlKIPrice, KeyInBy, KeyInDate}
            rowaaDerEventMngtCalsavoRow.ItemArray = columnValuesArray
            ' Constraint1 is enforced here. Adding ("A", "B", "E1", 1) twice raises
            ' ConstraintException on the second call, and that row stays out of the table.
            Me.Rows.Add(rowaaDerEventMngtCalsavoRow)
            ' The returned row is already attached to this table with RowState Added.
            Return rowaaDerEventMngtCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqStockCodeqUnderlyingCodeqEventIDPeriodNo(ByVal qStockCode As String, ByVal qUnderlyingCode As String, ByVal qEventID As String, ByVal PeriodNo As Integer) As aaDerEventMngtCalsavoRow
            ' Find searches on the primary key that Constraint1 set, in the order qStockCode,
            ' qUnderlyingCode, qEventID, PeriodNo. It returns Nothing when no row matches. String
            ' matching follows the table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {qStockCode, qUnderlyingCode, qEventID, PeriodNo}),aaDerEventMngtCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' Base Clone copies the columns and constraints but no rows. It creates the new table
            ' through CreateInstance, which is why this cast holds.
            Dim cln As aaDerEventMngtCalsavoDataTable = CType(MyBase.Clone,aaDerEventMngtCalsavoDataTable)
            ' InitVars points the clone's column fields at the clone's own columns, looked up by
            ' name, so its accessors do not reach into this table.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Base Clone and Copy call this to get a table of the typed class rather than a plain
            ' DataTable.
            Return New aaDerEventMngtCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by name. If a column with that name is absent, the field becomes
            ' Nothing and the matching accessor returns Nothing.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in a fixed order, which the positional array in
            ' AddaaDerEventMngtCalsavoRow relies on.
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqUnderlyingCode = New Global.System.Data.DataColumn("qUnderlyingCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUnderlyingCode)
            Me.columnqEventID = New Global.System.Data.DataColumn("qEventID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventID)
            Me.columnPeriodNo = New Global.System.Data.DataColumn("PeriodNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodNo)
            Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnEndDate = New Global.System.Data.DataColumn("EndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDate)
            Me.columnSettlementDate = New Global.System.Data.DataColumn("SettlementDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettlementDate)
            Me.columnTradingDays = New Global.System.Data.DataColumn("TradingDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradingDays)
            Me.columnFlStrikePricePerc = New Global.System.Data.DataColumn("FlStrikePricePerc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlStrikePricePerc)
            Me.columnFlStrikePrice = New Global.System.Data.DataColumn("FlStrikePrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlStrikePrice)
            Me.columnFlCallStrikePricePerc = New Global.System.Data.DataColumn("FlCallStrikePricePerc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlCallStrikePricePerc)
            Me.columnFlCallStrikePrice = New Global.System.Data.DataColumn("FlCallStrikePrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlCallStrikePrice)
            Me.columnFlKOPricePerc = New Global.System.Data.DataColumn("FlKOPricePerc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlKOPricePerc)
            Me.columnFlKOPrice = New Global.System.Data.DataColumn("FlKOPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlKOPrice)
            Me.columnFlKIPricePerc = New Global.System.Data.DataColumn("FlKIPricePerc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlKIPricePerc)
            Me.columnFlKIPrice = New Global.System.Data.DataColumn("FlKIPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlKIPrice)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            ' Because isPrimaryKey is true, this constraint also becomes the table's PrimaryKey,
            ' and Find depends on it. Rows with the same stock, underlying and event but PeriodNo
            ' 1 and 2 can coexist, but two rows with PeriodNo 1 cannot.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqStockCode, Me.columnqUnderlyingCode, Me.columnqEventID, Me.columnPeriodNo}, true))
            ' Every column in this table rejects DBNull. A row from NewaaDerEventMngtCalsavoRow must
            ' therefore have every column set before it is added, or the add fails.
            Me.columnqStockCode.AllowDBNull = false
            ' MaxLength applies only to the four string columns. Assigning a string longer than 50
            ' characters throws ArgumentException.
            Me.columnqStockCode.MaxLength = 50
            Me.columnqUnderlyingCode.AllowDBNull = false
            Me.columnqUnderlyingCode.MaxLength = 50
            Me.columnqEventID.AllowDBNull = false
            Me.columnqEventID.MaxLength = 50
            Me.columnPeriodNo.AllowDBNull = false
            ' The numeric and date columns have no length limit, only the non-null rule.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDerEventMngtCalsavoRow() As aaDerEventMngtCalsavoRow
            ' The new row is detached. It counts toward neither Count nor Find until it is passed
            ' to AddaaDerEventMngtCalsavoRow.
            Return CType(Me.NewRow,aaDerEventMngtCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The table builds its rows through this override, so NewRow returns
            ' aaDerEventMngtCalsavoRow and the casts in Item, Add and the event handlers hold.
            Return New aaDerEventMngtCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base table uses this type when it builds arrays of rows, so such arrays can hold
            ' typed rows.
            Return GetType(aaDerEventMngtCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so untyped RowChanged listeners see the change before
            ' the typed event fires.
            MyBase.OnRowChanged(e)
            ' The hidden Event field is the delegate that Visual Basic backs the event with.
            ' Testing it skips building the event arguments when nobody is subscribed.
            If (Not (Me.aaDerEventMngtCalsavoRowChangedEvent) Is Nothing) Then
                ' e.Action is passed through unchanged, so handlers can tell an Add from a Change,
                ' Delete or Commit.
                RaiseEvent aaDerEventMngtCalsavoRowChanged(Me, New aaDerEventMngtCalsavoRowChangeEvent(CType(e.Row,aaDerEventMngtCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' This follows the same pattern as OnRowChanged but fires before the change is applied
            ' to the row.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDerEventMngtCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDerEventMngtCalsavoRowChanging(Me, New aaDerEventMngtCalsavoRowChangeEvent(CType(e.Row,aaDerEventMngtCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By now the row is marked deleted or already removed, so typed handlers should not
            ' read its current values.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDerEventMngtCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDerEventMngtCalsavoRowDeleted(Me, New aaDerEventMngtCalsavoRowChangeEvent(CType(e.Row,aaDerEventMngtCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' This fires before the deletion takes effect, so handlers can still read the row's
            ' current values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDerEventMngtCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDerEventMngtCalsavoRowDeleting(Me, New aaDerEventMngtCalsavoRowChangeEvent(CType(e.Row,aaDerEventMngtCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDerEventMngtCalsavoRow(ByVal row As aaDerEventMngtCalsavoRow)
            ' Rows.Remove deletes and accepts in one step, so no Deleted row remains for change
            ' tracking. Calling Delete on the row keeps it in Rows as Deleted instead.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The complex type describes this table for XML serialization. It is a sequence of
            ' optional XML Schema elements followed by a required diffgram element, and it carries
            ' two fixed attributes.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVODer = New dsCALSAVODer()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard laxly accepts any number of elements from the XML Schema
            ' namespace, from none up to Decimal.MaxValue.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The second wildcard must appear at least once and accepts diffgram content laxly.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The namespace attribute is fixed to the dataset's own Namespace, and tableTypeName
            ' below names this table's class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDerEventMngtCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema of the whole dataset is what gets registered in xs, not a schema for this
            ' table alone.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already has schemas in the same target namespace, each one is compared byte
            ' by byte with dsSchema so the same schema is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is serialized once into s1. Each candidate schema is rewritten into
                    ' s2 after SetLength(0) clears the previous one.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths are skipped at once, and only equal-length
                        ' pairs are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together, one byte per test, and the loop stops
                            ' at the first unequal pair or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match. The existing schema is
                            ' kept, dsSchema is not added, and the type is returned.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on the early return, on the normal
                    ' path and when an exception is thrown.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when the namespace was absent or no candidate matched, so the
            ' dataset schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDerSecurityPdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDerSecurityPdfRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The base constructor runs first, so the table exists before its name and set-up are
            ' applied.
            MyBase.New
            ' TableName is set before InitClass so the table carries its name from the start of
            ' initialization.
            Me.TableName = "aaDerSecurityPdf"
            ' BeginInit and EndInit bracket InitClass so the table treats the set-up as one
            ' initialization.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
End Namespace
