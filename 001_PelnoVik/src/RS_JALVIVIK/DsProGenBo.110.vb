' Defines a strongly typed DataTable of seventeen columns for rows keyed by a unique, non-null
' qEventTrxID string, with each column exposed as a typed property. The public constructor builds
' the schema once through InitClass, wrapped in BeginInit and EndInit, and stores each DataColumn
' in a private field. Later paths that reuse a schema built elsewhere, such as deserialization and
' Clone, call InitVars instead, which re-reads those fields by column name. Rows are created by
' the base NewRow through NewRowFromBuilder, so every row is a sp_CheckPendingSettlementRow. The
' four row events are re-raised in typed form after the base handlers run.
Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_CheckPendingSettlementDataTable
            Inherits TypedTableBase(Of sp_CheckPendingSettlementRow)
            
            ''' <summary>
            ''' Holds the key column. This and the sixteen fields below are set by InitClass when
            ''' the columns are first created, or by InitVars when the columns already exist. The
            ''' column properties return these fields, so they must stay in step with the Columns
            ''' collection.
            ''' </summary>
            Private columnqEventTrxID As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnStockName As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnRemarks As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnPayDate As DataColumn
            
            Private columnSettCurrency As DataColumn
            
            Private columnTranPrice As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnCostSC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnSCGrossProceed As DataColumn
            
            Private columnSCNetProceed As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The parameterless base constructor creates an empty table; the name set next is
                ' the one used for lookups in a DataSet and for XML serialization.
                MyBase.New()
                Me.TableName = "sp_CheckPendingSettlement"
                ' BeginInit and EndInit bracket the column and constraint setup, so the table is
                ' treated as still initializing until every column and the key constraint are in
                ' place.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies only table-level settings from an existing table and adds no columns, so
                ' the column fields stay unset here. The table passed in must belong to a DataSet,
                ' because table.DataSet is read on every comparison below.
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity is copied only when it differs from the owning DataSet's
                ' setting, so a table that follows its DataSet keeps following it rather than
                ' holding a fixed copy of the value.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names. A table whose culture name matches
                ' the DataSet's culture leaves Locale untouched and keeps inheriting it.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' The namespace is copied on the same rule as case sensitivity and locale: only an
                ' explicit difference from the DataSet is carried over.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor rebuilds the columns and rows from the serialized data.
                ' InitVars must run after it, because the column fields are not part of that data
                ' and would otherwise remain Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As DataColumn
                Get
                    ' All seventeen column properties return the cached field directly, with no
                    ' lookup by name, so they reflect whatever InitClass or the last InitVars call
                    ' stored.
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayDateColumn() As DataColumn
                Get
                    Return Me.columnPayDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As DataColumn
                Get
                    Return Me.columnTranPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCGrossProceedColumn() As DataColumn
                Get
                    Return Me.columnSCGrossProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As DataColumn
                Get
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the Rows collection, including rows whose state is
                    ' Deleted but which have not yet been accepted. Browsable(false) keeps this
                    ' property out of designer property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_CheckPendingSettlementRow
                Get
                    ' Indexes the Rows collection by position and casts the result to the typed
                    ' row. An index below zero, or equal to or greater than Count, fails inside
                    ' Rows before the cast is reached.
                    Return CType(Me.Rows(index),sp_CheckPendingSettlementRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CheckPendingSettlementRowChanging As sp_CheckPendingSettlementRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CheckPendingSettlementRowChanged As sp_CheckPendingSettlementRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CheckPendingSettlementRowDeleting As sp_CheckPendingSettlementRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CheckPendingSettlementRowDeleted As sp_CheckPendingSettlementRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_CheckPendingSettlementRow(ByVal row As sp_CheckPendingSettlementRow)
                ' Adds a row created by Newsp_CheckPendingSettlementRow or NewRow. The key,
                ' non-null and length rules are checked at this point, and adding a row that
                ' already belongs to a table raises an error.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_CheckPendingSettlementRow(ByVal qEventTrxID As String, ByVal qTrnCode As String, ByVal qProductType As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal StockName As String, ByVal qCPCode As String, ByVal Remarks As String, ByVal TradeDate As Date, ByVal PayDate As Date, ByVal SettCurrency As String, ByVal TranPrice As Double, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal SCGrossProceed As Decimal, ByVal SCNetProceed As Decimal) As sp_CheckPendingSettlementRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds for rows created by this table.
                Dim rowsp_CheckPendingSettlementRow As sp_CheckPendingSettlementRow = CType(Me.NewRow,sp_CheckPendingSettlementRow)
                ' Positions in this array must match the order of Columns.Add calls in InitClass:
                ' value 0 goes to qEventTrxID, value 8 to TradeDate, value 11 to TranPrice and
                ' value 16 to SCNetProceed. Reordering the columns without changing this list
                ' would put values in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qProductType, qFundCode, qStockCode, StockName, qCPCode, Remarks, TradeDate, PayDate, SettCurrency, TranPrice, UnitFaceValue, CostSC, CostFC, SCGrossProceed, SCNetProceed}
                ' Assigning ItemArray converts each value to its column's type and checks
                ' MaxLength. For example, a qTrnCode of "ABC" has three characters against a limit
                ' of 2 and is rejected before the row is added.
                rowsp_CheckPendingSettlementRow.ItemArray = columnValuesArray
                ' Adding the row enforces the primary key. A second row whose qEventTrxID equals
                ' an existing one raises a ConstraintException, and that row is not added.
                Me.Rows.Add(rowsp_CheckPendingSettlementRow)
                Return rowsp_CheckPendingSettlementRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As sp_CheckPendingSettlementRow
                ' Rows.Find looks the value up through the primary key that InitClass declares on
                ' qEventTrxID. It returns Nothing when no row has that key, so callers must check
                ' the result before using it.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),sp_CheckPendingSettlementRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema but not the rows, and it builds the new
                ' instance through CreateInstance, so the cast to this type holds.
                Dim cln As sp_CheckPendingSettlementDataTable = CType(MyBase.Clone,sp_CheckPendingSettlementDataTable)
                ' Rebinds the clone's column fields to the clone's own columns by name. Without
                ' this step its typed column properties would not refer to the columns the clone
                ' actually holds.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets base operations such as Clone and Copy build an instance of this typed
                ' table instead of a plain DataTable.
                Return New sp_CheckPendingSettlementDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup uses the exact column name given in InitClass. The string indexer
                ' returns Nothing for an unknown name, so renaming a column in one place but not
                ' the other leaves its field, and the matching property, set to Nothing.
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnPayDate = MyBase.Columns("PayDate")
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnTranPrice = MyBase.Columns("TranPrice")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnSCGrossProceed = MyBase.Columns("SCGrossProceed")
                Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column serialize as a child XML element rather
                ' than an attribute. The add order set here fixes the column positions that the
                ' value-taking Add overload relies on.
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                ' TradeDate and PayDate hold Date values. Every other column except the numeric
                ' ones below is a String.
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnPayDate = New DataColumn("PayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                ' TranPrice is the only Double column; the five amount columns that follow are
                ' Decimal, so values in those columns keep their exact decimal digits.
                Me.columnTranPrice = New DataColumn("TranPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnSCGrossProceed = New DataColumn("SCGrossProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCGrossProceed)
                Me.columnSCNetProceed = New DataColumn("SCNetProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                ' The final True argument declares this unique constraint as the table's primary
                ' key, which is what lets FindByqEventTrxID and Rows.Find work on this table.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
                ' A key column may not be null. Setting Unique here matches the constraint added
                ' just above rather than adding a second rule.
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' String limits are counted in characters: up to 19 for the key, 2 for qTrnCode, 3
                ' for qProductType and SettCurrency, 15 for qFundCode, 50 for qStockCode, 20 for
                ' qCPCode and 200 for StockName.
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                ' StockName is the only column left nullable. Every other column is set to reject
                ' DBNull, so a new row must have all of its other columns filled before it can be
                ' added.
                Me.columnStockName.MaxLength = 200
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnRemarks.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so Remarks has no practical length limit, though
                ' it must still be non-null.
                Me.columnRemarks.MaxLength = 2147483647
                ' From here on, the date, price and amount columns need no MaxLength; only
                ' AllowDBNull is set for them.
                Me.columnTradeDate.AllowDBNull = false
                Me.columnPayDate.AllowDBNull = false
                Me.columnSettCurrency.AllowDBNull = false
                Me.columnSettCurrency.MaxLength = 3
                Me.columnTranPrice.AllowDBNull = false
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnSCGrossProceed.AllowDBNull = false
                Me.columnSCNetProceed.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_CheckPendingSettlementRow() As sp_CheckPendingSettlementRow
                ' Returns a detached row that already has this table's schema. It joins the table
                ' only through Addsp_CheckPendingSettlementRow or Rows.Add, and the null and key
                ' checks run then, not here.
                Return CType(Me.NewRow,sp_CheckPendingSettlementRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this override, which is what makes every row of the table
                ' a sp_CheckPendingSettlementRow.
                Return New sp_CheckPendingSettlementRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type this table produces, so rows can be created
                ' and checked against that type.
                Return GetType(sp_CheckPendingSettlementRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so code reacting to the typed event sees the table
                ' after the base class has finished its own handling of the change.
                MyBase.OnRowChanged(e)
                ' The cast assumes every row is the typed row, which holds because rows are only
                ' created through NewRowFromBuilder.
                RaiseEvent sp_CheckPendingSettlementRowChanged(Me, New sp_CheckPendingSettlementRowChangeEvent(CType(e.Row,sp_CheckPendingSettlementRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same ordering as OnRowChanged. An exception thrown by a handler of the typed
                ' Changing event propagates out of the change that triggered it.
                MyBase.OnRowChanging(e)
                RaiseEvent sp_CheckPendingSettlementRowChanging(Me, New sp_CheckPendingSettlementRowChangeEvent(CType(e.Row,sp_CheckPendingSettlementRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Raised after the base deletion handling, so the row passed to handlers is
                ' already marked as deleted.
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_CheckPendingSettlementRowDeleted(Me, New sp_CheckPendingSettlementRowChangeEvent(CType(e.Row,sp_CheckPendingSettlementRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Runs before the row is marked as deleted, so handlers can still read the row's
                ' current values.
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_CheckPendingSettlementRowDeleting(Me, New sp_CheckPendingSettlementRowChangeEvent(CType(e.Row,sp_CheckPendingSettlementRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_CheckPendingSettlementRow(ByVal row As sp_CheckPendingSettlementRow)
                ' Rows.Remove takes the row out of the table at once, instead of marking it
                ' Deleted as row.Delete does. A row removed this way therefore leaves no pending
                ' deletion for a later update to act on.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
