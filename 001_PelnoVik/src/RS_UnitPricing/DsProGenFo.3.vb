Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_UnitPricing
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoCTMPositionTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoCTMPositionTrnRow)
        
        ''' <summary>
        ''' The column properties hand out the table's own DataColumn objects, so filters,
        ''' expressions and bindings can refer to columns without repeating string names. After
        ''' Clone they point at the clone's columns, not this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Block_QuantityColumn() As Global.System.Data.DataColumn
            Get
                ' Block_Quantity is a Decimal column that rejects DBNull, so any row already in
                ' the table holds a number here and filters on it need no null test.
                Return Me.columnBlock_Quantity
            End Get
        End Property
        
        ''' <summary>
        ''' No code in this table ties the block columns to the allocation columns. Each amount is
        ''' stored exactly as supplied, and nothing here checks that allocations add up to their
        ''' block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Block_GrossProceedColumn() As Global.System.Data.DataColumn
            Get
                ' Like every money column here it is Decimal, so sums in column expressions keep
                ' exact decimal digits. DealPrice is the only floating-point column.
                Return Me.columnBlock_GrossProceed
            End Get
        End Property
        
        ''' <summary>
        ''' Block_Commission sits at ItemArray position 14, directly after Block_Quantity (12) and
        ''' Block_GrossProceed (13).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Block_CommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Commission
            End Get
        End Property
        
        ''' <summary>
        ''' qFundCode is the one string column between the block group and the allocation group, and
        ''' it is capped at 15 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        ''' <summary>
        ''' AllocationQuantity is Decimal, not Integer, so fractional quantities are accepted. It
        ''' starts the allocation group at position 16.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AllocationQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllocationQuantity
            End Get
        End Property
        
        ''' <summary>
        ''' AllocationGrossProceed is position 17. Like the other amounts it has no sign rule, so
        ''' negative values are stored as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AllocationGrossProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllocationGrossProceed
            End Get
        End Property
        
        ''' <summary>
        ''' Every column is built with a Nothing expression, so net proceeds are stored rather than
        ''' computed. Changing a fee or commission does not update this value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AllocationNetProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllocationNetProceed
            End Get
        End Property
        
        ''' <summary>
        ''' AllocationCommission is position 19, the last of the four allocation figures before the
        ''' fee columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AllocationCommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllocationCommission
            End Get
        End Property
        
        ''' <summary>
        ''' ClearingFee opens the fee group at positions 20 to 24: ClearingFee, StampDuty, GST,
        ''' AccInt and OtherFee.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ClearingFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClearingFee
            End Get
        End Property
        
        ''' <summary>
        ''' StampDuty is required, so a trade without stamp duty still carries an explicit 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StampDutyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStampDuty
            End Get
        End Property
        
        ''' <summary>
        ''' GST is stored as an amount in its own column. Nothing here derives it from the
        ''' commission or from any rate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGST
            End Get
        End Property
        
        ''' <summary>
        ''' AccInt is held in the same Decimal form as the fees, at position 23.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AccIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccInt
            End Get
        End Property
        
        ''' <summary>
        ''' OtherFee is the last amount column, at position 24. MatchStatus follows it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OtherFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFee
            End Get
        End Property
        
        ''' <summary>
        ''' MatchStatus is free text of up to 25 characters. No list of allowed values is enforced
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MatchStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatchStatus
            End Get
        End Property
        
        ''' <summary>
        ''' Source is position 26 and is cut off at 3 characters, so a four-character code is
        ''' rejected rather than truncated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSource
            End Get
        End Property
        
        ''' <summary>
        ''' Remarks is the only string column with no real length cap, but it still rejects DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        ''' <summary>
        ''' BrokerRefNo is required but not unique, so several rows may share one broker reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BrokerRefNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrokerRefNo
            End Get
        End Property
        
        ''' <summary>
        ''' Cycle is position 29 and is the only Integer column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCycle
            End Get
        End Property
        
        ''' <summary>
        ''' Validated is a non-null Boolean, so every row is explicitly True or False and never
        ''' unknown.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ValidatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidated
            End Get
        End Property
        
        ''' <summary>
        ''' ValidatedDate must hold a Date even on rows whose Validated flag is False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ValidatedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidatedDate
            End Get
        End Property
        
        ''' <summary>
        ''' ValidatedBy is the final column, at ItemArray position 32.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ValidatedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidatedBy
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designers. The count is taken from Rows, which still includes rows marked
        ''' Deleted until AcceptChanges runs, so it can exceed the number of live allocations.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' For an empty table this returns 0, and the indexer below then accepts no index
                ' at all.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index is a position in Rows, not a key. An out-of-range index throws. A row at that
        ''' position may be in the Deleted state, and its current values then cannot be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoCTMPositionTrnRow
            Get
                ' Rows.Add refuses rows created by a different table, so every entry in Rows was
                ' built by this table's NewRowFromBuilder, and the cast holds.
                Return CType(Me.Rows(index),FoCTMPositionTrnRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row must come from NewFoCTMPositionTrnRow on this table and must not already belong
        ''' to a table. Rows.Add then applies the same non-null and unique-key checks as the
        ''' overload below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddFoCTMPositionTrnRow(ByVal row As FoCTMPositionTrnRow)
            ' No values are set here. Because no column allows DBNull or has a default, every one
            ' of the 33 columns must already be filled on the row, or Add throws.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call. The parameters follow column order, so
        ''' their sequence matches ItemArray positions 0 to 32.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddFoCTMPositionTrnRow( _
                    ByVal qCTMID As String,  _
                    ByVal qBlockID As String,  _
                    ByVal qAllocationID As String,  _
                    ByVal BrokerBIC As String,  _
                    ByVal ClientBIC As String,  _
                    ByVal qProductType As String,  _
                    ByVal qTrnCode As String,  _
                    ByVal TradeDate As Date,  _
                    ByVal qStockCode As String,  _
                    ByVal DealPrice As Double,  _
                    ByVal SettleDate As Date,  _
                    ByVal SettCurrency As String,  _
                    ByVal Block_Quantity As Decimal,  _
                    ByVal Block_GrossProceed As Decimal,  _
                    ByVal Block_Commission As Decimal,  _
                    ByVal qFundCode As String,  _
                    ByVal AllocationQuantity As Decimal,  _
                    ByVal AllocationGrossProceed As Decimal,  _
                    ByVal AllocationNetProceed As Decimal,  _
                    ByVal AllocationCommission As Decimal,  _
                    ByVal ClearingFee As Decimal,  _
                    ByVal StampDuty As Decimal,  _
                    ByVal GST As Decimal,  _
                    ByVal AccInt As Decimal,  _
                    ByVal OtherFee As Decimal,  _
                    ByVal MatchStatus As String,  _
                    ByVal Source As String,  _
                    ByVal Remarks As String,  _
                    ByVal BrokerRefNo As String,  _
                    ByVal Cycle As Integer,  _
                    ByVal Validated As Boolean,  _
                    ByVal ValidatedDate As Date,  _
                    ByVal ValidatedBy As String) As FoCTMPositionTrnRow
            ' NewRow goes through NewRowFromBuilder, so the detached row is always the typed class
            ' and this cast holds.
            Dim rowFoCTMPositionTrnRow As FoCTMPositionTrnRow = CType(Me.NewRow,FoCTMPositionTrnRow)
            ' ItemArray is positional. This list must stay in exactly the column order set up in
            ' InitClass. Reordering either side silently puts values in the wrong columns, or
            ' fails where the types differ. ValidatedDate and ValidatedBy are required here even
            ' when Validated is False, because those columns reject DBNull.
            Dim columnValuesArray() As Object = New Object() {qCTMID, qBlockID, qAllocationID, BrokerBIC, ClientBIC, qProductType, qTrnCode, TradeDate, qStockCode, DealPrice, SettleDate, SettCurrency, Block_Quantity, Block_GrossProceed, Block_Commission, qFundCode, AllocationQuantity, AllocationGrossProceed, AllocationNetProceed, AllocationCommission, ClearingFee, StampDuty, GST, AccInt, OtherFee, MatchStatus, Source, Remarks, BrokerRefNo, Cycle, Validated, ValidatedDate, ValidatedBy}
            ' Assigning ItemArray converts each value to its column type. A string longer than the
            ' column's MaxLength is rejected. For example, a 20-character qCTMID fails against the
            ' limit of 19.
            rowFoCTMPositionTrnRow.ItemArray = columnValuesArray
            ' Adding enforces the primary key. A second row with a qCTMID already in the table
            ' raises a constraint error, and that row is not added.
            Me.Rows.Add(rowFoCTMPositionTrnRow)
            ' The returned row is already attached and in the Added state. Later edits to it stay
            ' part of that pending addition instead of becoming a separate modification.
            Return rowFoCTMPositionTrnRow
        End Function
        
        ''' <summary>
        ''' Each row has exactly one qCTMID, and the key keeps it unique, so at most one row can
        ''' match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqCTMID(ByVal qCTMID As String) As FoCTMPositionTrnRow
            ' Rows.Find searches by the primary key set by Constraint1 in InitClass and returns
            ' Nothing when no row has that qCTMID. Removing the primary-key flag on that
            ' constraint would make this call fail.
            Return CType(Me.Rows.Find(New Object() {qCTMID}),FoCTMPositionTrnRow)
        End Function
        
        ''' <summary>
        ''' The copy gets the schema, column limits and key constraint of this table, but none of
        ''' its rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' DataTable.Clone creates the new table through CreateInstance, which returns this
            ' typed class, so the cast to FoCTMPositionTrnDataTable succeeds.
            Dim cln As FoCTMPositionTrnDataTable = CType(MyBase.Clone,FoCTMPositionTrnDataTable)
            ' InitVars runs on the copy, not on Me, so this table's own column fields are left
            ' untouched.
            cln.InitVars
            ' The return type is DataTable to match the base signature. Callers wanting the typed
            ' members cast it back.
            Return cln
        End Function
        
        ''' <summary>
        ''' Base-class operations that need a fresh table of the same kind get this typed table
        ''' instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The new table starts with no rows.
            Return New FoCTMPositionTrnDataTable()
        End Function
        
        ''' <summary>
        ''' Columns are looked up by name, and a name not found yields Nothing rather than an error.
        ''' A column renamed in InitClass but not here would leave its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' Only fields are assigned here, and no column is created or altered, so calling this
            ' again simply rebinds the same columns.
            Me.columnqCTMID = MyBase.Columns("qCTMID")
            Me.columnqBlockID = MyBase.Columns("qBlockID")
            Me.columnqAllocationID = MyBase.Columns("qAllocationID")
            Me.columnBrokerBIC = MyBase.Columns("BrokerBIC")
            Me.columnClientBIC = MyBase.Columns("ClientBIC")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnDealPrice = MyBase.Columns("DealPrice")
            Me.columnSettleDate = MyBase.Columns("SettleDate")
            Me.columnSettCurrency = MyBase.Columns("SettCurrency")
            Me.columnBlock_Quantity = MyBase.Columns("Block_Quantity")
            Me.columnBlock_GrossProceed = MyBase.Columns("Block_GrossProceed")
            Me.columnBlock_Commission = MyBase.Columns("Block_Commission")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            ' The names must match the ones in InitClass. A typo in any string here would only
            ' surface later, when the column property returns Nothing.
            Me.columnAllocationQuantity = MyBase.Columns("AllocationQuantity")
            Me.columnAllocationGrossProceed = MyBase.Columns("AllocationGrossProceed")
            Me.columnAllocationNetProceed = MyBase.Columns("AllocationNetProceed")
            Me.columnAllocationCommission = MyBase.Columns("AllocationCommission")
            Me.columnClearingFee = MyBase.Columns("ClearingFee")
            Me.columnStampDuty = MyBase.Columns("StampDuty")
            Me.columnGST = MyBase.Columns("GST")
            Me.columnAccInt = MyBase.Columns("AccInt")
            Me.columnOtherFee = MyBase.Columns("OtherFee")
            Me.columnMatchStatus = MyBase.Columns("MatchStatus")
            Me.columnSource = MyBase.Columns("Source")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnBrokerRefNo = MyBase.Columns("BrokerRefNo")
            Me.columnCycle = MyBase.Columns("Cycle")
            Me.columnValidated = MyBase.Columns("Validated")
            Me.columnValidatedDate = MyBase.Columns("ValidatedDate")
            ' ValidatedBy is the last of the 33 fields, matching the last column added in
            ' InitClass.
            Me.columnValidatedBy = MyBase.Columns("ValidatedBy")
        End Sub
        
        ''' <summary>
        ''' Builds the whole schema in three stages: columns added in ItemArray order, then the
        ''' primary-key constraint, then per-column null and length rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' qCTMID comes first, so it is position 0 of every ItemArray.
            Me.columnqCTMID = New Global.System.Data.DataColumn("qCTMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Each column is added right after it is built, so the order of these Add calls fixes
            ' ordinals 0 to 32.
            MyBase.Columns.Add(Me.columnqCTMID)
            Me.columnqBlockID = New Global.System.Data.DataColumn("qBlockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBlockID)
            ' qAllocationID is position 2, after qCTMID and qBlockID.
            Me.columnqAllocationID = New Global.System.Data.DataColumn("qAllocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAllocationID)
            ' The two BIC columns take positions 3 and 4, BrokerBIC first.
            Me.columnBrokerBIC = New Global.System.Data.DataColumn("BrokerBIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerBIC)
            Me.columnClientBIC = New Global.System.Data.DataColumn("ClientBIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientBIC)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            ' qTrnCode is position 6, directly before TradeDate.
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            ' TradeDate is a Date column. It holds whatever date and time the caller passes, with
            ' no truncation to the day.
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            ' DealPrice is Double while every amount column is Decimal, so prices can carry binary
            ' rounding that the amounts do not.
            Me.columnDealPrice = New Global.System.Data.DataColumn("DealPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealPrice)
            ' SettleDate is position 10. No rule here compares it with TradeDate, so a settlement
            ' earlier than the trade is accepted.
            Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettCurrency)
            ' Block_Quantity begins the three block figures at positions 12 to 14.
            Me.columnBlock_Quantity = New Global.System.Data.DataColumn("Block_Quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Quantity)
            Me.columnBlock_GrossProceed = New Global.System.Data.DataColumn("Block_GrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_GrossProceed)
            Me.columnBlock_Commission = New Global.System.Data.DataColumn("Block_Commission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Commission)
            ' qFundCode at position 15 separates the block figures from the allocation figures.
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnAllocationQuantity = New Global.System.Data.DataColumn("AllocationQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllocationQuantity)
            Me.columnAllocationGrossProceed = New Global.System.Data.DataColumn("AllocationGrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllocationGrossProceed)
            ' AllocationNetProceed is position 18, between the gross proceed and the commission.
            Me.columnAllocationNetProceed = New Global.System.Data.DataColumn("AllocationNetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllocationNetProceed)
            Me.columnAllocationCommission = New Global.System.Data.DataColumn("AllocationCommission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllocationCommission)
            ' The five fee columns are added consecutively from here, at positions 20 to 24.
            Me.columnClearingFee = New Global.System.Data.DataColumn("ClearingFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClearingFee)
            Me.columnStampDuty = New Global.System.Data.DataColumn("StampDuty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStampDuty)
            Me.columnGST = New Global.System.Data.DataColumn("GST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST)
            Me.columnAccInt = New Global.System.Data.DataColumn("AccInt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccInt)
            Me.columnOtherFee = New Global.System.Data.DataColumn("OtherFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherFee)
            ' MatchStatus, Source, Remarks and BrokerRefNo follow the fees as four string columns
            ' at positions 25 to 28.
            Me.columnMatchStatus = New Global.System.Data.DataColumn("MatchStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchStatus)
            Me.columnSource = New Global.System.Data.DataColumn("Source", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSource)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnBrokerRefNo = New Global.System.Data.DataColumn("BrokerRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerRefNo)
            ' Cycle is Integer, so a value passed through ItemArray must convert to a whole
            ' number.
            Me.columnCycle = New Global.System.Data.DataColumn("Cycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCycle)
            ' The three validation columns close the schema at positions 30, 31 and 32.
            Me.columnValidated = New Global.System.Data.DataColumn("Validated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidated)
            Me.columnValidatedDate = New Global.System.Data.DataColumn("ValidatedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidatedDate)
            Me.columnValidatedBy = New Global.System.Data.DataColumn("ValidatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidatedBy)
            ' The last argument marks this constraint as the primary key. FindByqCTMID depends on
            ' this, and a duplicate qCTMID is rejected when rows are added.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCTMID}, true))
            ' Making qCTMID the primary key already implies both of these settings, so they
            ' restate what the constraint enforces.
            Me.columnqCTMID.AllowDBNull = false
            Me.columnqCTMID.Unique = true
            ' The three identifiers are limited to 19 characters each.
            Me.columnqCTMID.MaxLength = 19
            ' qBlockID and qAllocationID are required but not unique. Only qCTMID is checked for
            ' duplicates, so many rows may share one block ID.
            Me.columnqBlockID.AllowDBNull = false
            Me.columnqBlockID.MaxLength = 19
            Me.columnqAllocationID.AllowDBNull = false
            Me.columnqAllocationID.MaxLength = 19
            ' The BIC columns hold up to 50 characters each.
            Me.columnBrokerBIC.AllowDBNull = false
            ' BrokerBIC and ClientBIC are both required, so a row cannot be added with either
            ' party missing.
            Me.columnBrokerBIC.MaxLength = 50
            Me.columnClientBIC.AllowDBNull = false
            Me.columnClientBIC.MaxLength = 50
            ' Product type is required, and an empty string satisfies the null rule.
            Me.columnqProductType.AllowDBNull = false
            ' Product type takes at most 3 characters and transaction code at most 2.
            Me.columnqProductType.MaxLength = 3
            Me.columnqTrnCode.AllowDBNull = false
            ' With a limit of 2, a three-letter transaction code is rejected.
            Me.columnqTrnCode.MaxLength = 2
            ' Both dates are mandatory on every row, so the row cannot be added until they are
            ' set.
            Me.columnTradeDate.AllowDBNull = false
            ' Stock code is required, with room for up to 50 characters.
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            ' A deal price must always be present. Zero is accepted, but DBNull is not.
            Me.columnDealPrice.AllowDBNull = false
            ' SettleDate must be set on every row before it can be added.
            Me.columnSettleDate.AllowDBNull = false
            ' The settlement currency is limited to 3 characters.
            Me.columnSettCurrency.AllowDBNull = false
            ' A three-letter currency code fits exactly, and anything longer is rejected.
            Me.columnSettCurrency.MaxLength = 3
            ' None of the block or allocation amounts may be DBNull. A fee that does not apply has
            ' to be stored as 0.
            Me.columnBlock_Quantity.AllowDBNull = false
            Me.columnBlock_GrossProceed.AllowDBNull = false
            ' Block_Commission is required on every allocation row, even though it describes the
            ' whole block.
            Me.columnBlock_Commission.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            ' The fund code is limited to 15 characters.
            Me.columnqFundCode.MaxLength = 15
            ' All allocation figures reject DBNull in the same way as the block figures above.
            Me.columnAllocationQuantity.AllowDBNull = false
            Me.columnAllocationGrossProceed.AllowDBNull = false
            Me.columnAllocationNetProceed.AllowDBNull = false
            Me.columnAllocationCommission.AllowDBNull = false
            ' The fee columns from here to OtherFee have no length or range rule, only the
            ' non-null rule.
            Me.columnClearingFee.AllowDBNull = false
            Me.columnStampDuty.AllowDBNull = false
            Me.columnGST.AllowDBNull = false
            Me.columnAccInt.AllowDBNull = false
            Me.columnOtherFee.AllowDBNull = false
            ' MatchStatus is required, so even a row that has not been matched needs some status
            ' text.
            Me.columnMatchStatus.AllowDBNull = false
            ' The match status text may be up to 25 characters.
            Me.columnMatchStatus.MaxLength = 25
            ' Source is mandatory on every row.
            Me.columnSource.AllowDBNull = false
            ' Source is limited to 3 characters.
            Me.columnSource.MaxLength = 3
            ' An empty string satisfies this rule, while DBNull does not.
            Me.columnRemarks.AllowDBNull = false
            ' Remarks has no practical length limit (Integer.MaxValue) but still rejects DBNull. A
            ' row without remarks needs an empty string.
            Me.columnRemarks.MaxLength = 2147483647
            ' BrokerRefNo needs a value on every row, though duplicates are allowed.
            Me.columnBrokerRefNo.AllowDBNull = false
            Me.columnBrokerRefNo.MaxLength = 50
            ' Cycle is a required Integer, so callers must always supply a number.
            Me.columnCycle.AllowDBNull = false
            ' The validation fields are all required even on rows not yet validated. An
            ' unvalidated row still needs some date and some ValidatedBy string.
            Me.columnValidated.AllowDBNull = false
            ' ValidatedDate and ValidatedBy are required regardless of Validated, so the flag
            ' alone tells whether a row was validated.
            Me.columnValidatedDate.AllowDBNull = false
            Me.columnValidatedBy.AllowDBNull = false
            ' ValidatedBy takes up to 50 characters.
            Me.columnValidatedBy.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached row whose columns all start as DBNull, since no column sets a
        ''' DefaultValue. All 33 must be filled before the row can be added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFoCTMPositionTrnRow() As FoCTMPositionTrnRow
            ' Creating the row does not add it. A row that is never added leaves the table
            ' unchanged.
            Return CType(Me.NewRow,FoCTMPositionTrnRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this whenever it builds a row for this table, which is what makes every
        ''' row the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The builder ties the new row to this table, so the row can only be added here.
            Return New FoCTMPositionTrnRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row type this table holds, so arrays of rows the base
        ''' class builds use this element type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' This must match the type created in NewRowFromBuilder, or typed row arrays would not
            ' fit their rows.
            Return GetType(FoCTMPositionTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so handlers of the plain RowChanged event see each change
            ' before handlers of the typed event.
            MyBase.OnRowChanged(e)
            ' FoCTMPositionTrnRowChangedEvent is the backing field Visual Basic creates for the
            ' event. It is Nothing while there are no handlers.
            If (Not (Me.FoCTMPositionTrnRowChangedEvent) Is Nothing) Then
                ' e.Row is cast to the typed row, and e.Action (add, change, delete, commit and so
                ' on) is passed through unchanged.
                RaiseEvent FoCTMPositionTrnRowChanged(Me, New FoCTMPositionTrnRowChangeEvent(CType(e.Row,FoCTMPositionTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' RowChanging fires before the change is applied. A handler that throws here stops
            ' that change from taking effect.
            MyBase.OnRowChanging(e)
            ' As in OnRowChanged, no typed event object is created when nothing is subscribed.
            If (Not (Me.FoCTMPositionTrnRowChangingEvent) Is Nothing) Then
                ' Typed handlers receive the same row and action that the base RowChanging event
                ' reported.
                RaiseEvent FoCTMPositionTrnRowChanging(Me, New FoCTMPositionTrnRowChangeEvent(CType(e.Row,FoCTMPositionTrnRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
