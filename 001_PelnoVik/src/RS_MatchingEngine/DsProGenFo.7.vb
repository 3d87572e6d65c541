' Holds part of a typed DataSet table of transaction rows keyed by qCTMID. InitClass builds 33
' columns in a fixed order and sets their types, non-null rules, length limits and primary key.
' InitVars rebinds the column fields by name, for example after Clone, and the read-only Column
' properties hand those fields out. Rows come from NewRow, which goes through NewRowFromBuilder so
' each row is the typed class. They are added either whole or through the 33-value overload, whose
' argument order must match the column order. Row change notifications reach the base handlers
' before the typed events fire.
Option Strict Off
Option Explicit On

Namespace RS_MatchingEngine
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoCTMPositionTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoCTMPositionTrnRow)
        
        ''' <summary>
        ''' Returns the Decimal column Block_Quantity, which InitClass marks non-null. Indexing a
        ''' row by this column object instead of by the name "Block_Quantity" skips the name lookup,
        ''' and it stays correct if the column is renamed in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Block_QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Quantity
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal, non-null; paired with Block_Quantity and Block_Commission as the block-level
        ''' amounts, separate from the Allocation columns further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Block_GrossProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_GrossProceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Block_CommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Commission
            End Get
        End Property
        
        ''' <summary>
        ''' String column capped at 15 characters by InitClass; assigning a longer string to a row
        ''' of this table raises an ArgumentException at assignment time, before Rows.Add is
        ''' reached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal, non-null. Every column in this table disallows DBNull, so a row from
        ''' NewFoCTMPositionTrnRow must have this and every other column set before it can be added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AllocationQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllocationQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AllocationGrossProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllocationGrossProceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AllocationNetProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllocationNetProceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AllocationCommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllocationCommission
            End Get
        End Property
        
        ''' <summary>
        ''' ClearingFee, StampDuty, GST, AccInt and OtherFee are all Decimal and non-null, so a row
        ''' with no such charge must hold 0 rather than be left empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClearingFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClearingFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampDutyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStampDuty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccInt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFee
            End Get
        End Property
        
        ''' <summary>
        ''' String, non-null, at most 25 characters; the table sets no list of allowed values, so
        ''' any text within that length is accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MatchStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatchStatus
            End Get
        End Property
        
        ''' <summary>
        ''' String limited to 3 characters: "ABC" is accepted and "ABCD" is rejected with an
        ''' ArgumentException when assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSource
            End Get
        End Property
        
        ''' <summary>
        ''' Remarks has MaxLength set to Integer.MaxValue, so in practice there is no length check,
        ''' but it is still non-null: use an empty string when there is nothing to record.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        ''' <summary>
        ''' String, non-null, at most 50 characters; unlike qCTMID it carries no unique constraint,
        ''' so several rows may share a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerRefNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrokerRefNo
            End Get
        End Property
        
        ''' <summary>
        ''' Integer column, non-null; the Cycle argument of the value-based Add overload is typed
        ''' Integer to match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCycle
            End Get
        End Property
        
        ''' <summary>
        ''' Boolean, non-null, so a row needs an explicit True or False and never starts out as
        ''' "unknown" once added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValidatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidated
            End Get
        End Property
        
        ''' <summary>
        ''' Date, non-null, so the table itself requires a date even on rows whose Validated value
        ''' is False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValidatedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidatedDate
            End Get
        End Property
        
        ''' <summary>
        ''' String, non-null, at most 50 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValidatedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidatedBy
            End Get
        End Property
        
        ''' <summary>
        ''' Row count of the table, including rows marked Deleted but not yet removed by
        ''' AcceptChanges, since it reads Rows.Count directly. Browsable(False) keeps it out of
        ''' designer property grids.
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
        ''' Typed indexer: index must lie between 0 and Count - 1, otherwise the Rows collection
        ''' throws IndexOutOfRangeException. The cast holds because NewRowFromBuilder makes every
        ''' row this type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoCTMPositionTrnRow
            Get
                Return CType(Me.Rows(index),FoCTMPositionTrnRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Adds a row made by this table's NewRow or NewFoCTMPositionTrnRow. Rows.Add enforces the
        ''' constraints here: a DBNull in any column throws NoNullAllowedException, a qCTMID already
        ''' present throws ConstraintException, and a row that already belongs to a table throws
        ''' ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddFoCTMPositionTrnRow(ByVal row As FoCTMPositionTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call. The 33 arguments are positional and must
        ''' follow the column order set in InitClass; swapping two arguments of the same type, such
        ''' as two Decimal amounts, compiles and runs but stores the values in the wrong columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddFoCTMPositionTrnRow(ByVal qCTMID As String, ByVal qBlockID As String, ByVal qAllocationID As String, ByVal BrokerBIC As String, ByVal ClientBIC As String, ByVal qProductType As String, ByVal qTrnCode As String, ByVal TradeDate As Date, ByVal qStockCode As String, ByVal DealPrice As Double, ByVal SettleDate As Date, ByVal SettCurrency As String, ByVal Block_Quantity As Decimal, ByVal Block_GrossProceed As Decimal, ByVal Block_Commission As Decimal, ByVal qFundCode As String, ByVal AllocationQuantity As Decimal, ByVal AllocationGrossProceed As Decimal, ByVal AllocationNetProceed As Decimal, ByVal AllocationCommission As Decimal, ByVal ClearingFee As Decimal, ByVal StampDuty As Decimal, ByVal GST As Decimal, ByVal AccInt As Decimal, ByVal OtherFee As Decimal, ByVal MatchStatus As String, ByVal Source As String, ByVal Remarks As String, ByVal BrokerRefNo As String, ByVal Cycle As Integer, ByVal Validated As Boolean, ByVal ValidatedDate As Date, ByVal ValidatedBy As String) As FoCTMPositionTrnRow
            ' NewRow gives a detached row of the typed class with every cell at its default,
            ' DBNull, until the ItemArray below overwrites it.
            Dim rowFoCTMPositionTrnRow As FoCTMPositionTrnRow = CType(Me.NewRow,FoCTMPositionTrnRow)
            ' Array order mirrors InitClass: index 0 is qCTMID, index 12 is Block_Quantity, index
            ' 32 is ValidatedBy. A Nothing string in the array is skipped by ItemArray, which
            ' leaves that cell DBNull, so Rows.Add then rejects it.
            Dim columnValuesArray() As Object = New Object() {qCTMID, qBlockID, qAllocationID, BrokerBIC, ClientBIC, qProductType, qTrnCode, TradeDate, qStockCode, DealPrice, SettleDate, SettCurrency, Block_Quantity, Block_GrossProceed, Block_Commission, qFundCode, AllocationQuantity, AllocationGrossProceed, AllocationNetProceed, AllocationCommission, ClearingFee, StampDuty, GST, AccInt, OtherFee, MatchStatus, Source, Remarks, BrokerRefNo, Cycle, Validated, ValidatedDate, ValidatedBy}
            ' ItemArray converts each value to its column's type and checks MaxLength, so a
            ' qTrnCode of "ABC" fails here with an ArgumentException before the row joins the
            ' table.
            rowFoCTMPositionTrnRow.ItemArray = columnValuesArray
            ' Adding is the step that checks the unique key and the non-null rules; if it throws,
            ' the row stays detached and the table is unchanged.
            Me.Rows.Add(rowFoCTMPositionTrnRow)
            ' The returned row is already attached, so later edits to it raise the RowChanging and
            ' RowChanged events below.
            Return rowFoCTMPositionTrnRow
        End Function
        
        ''' <summary>
        ''' Looks up one row by its key; the result is Nothing when no row has that qCTMID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqCTMID(ByVal qCTMID As String) As FoCTMPositionTrnRow
            ' Rows.Find relies on the primary key created in InitClass by the unique constraint on
            ' qCTMID. Because the key has a single column, the array passed holds exactly one
            ' value.
            Return CType(Me.Rows.Find(New Object() {qCTMID}),FoCTMPositionTrnRow)
        End Function
        
        ''' <summary>
        ''' Copies the table's schema, with no rows, into a new instance of this typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds its copy through CreateInstance, which is why the result can
            ' be cast to FoCTMPositionTrnDataTable.
            Dim cln As FoCTMPositionTrnDataTable = CType(MyBase.Clone,FoCTMPositionTrnDataTable)
            ' The schema copy fills the clone's Columns collection, and InitVars then points the
            ' clone's column fields at those columns. Without this step the Column properties of
            ' the clone would not return the clone's own columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the base table when it needs a fresh instance, as in Clone, so that copies
        ''' keep the typed class instead of becoming a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FoCTMPositionTrnDataTable()
        End Function
        
        ''' <summary>
        ''' Re-reads every column field from the Columns collection by name. The names must match
        ''' those used in InitClass exactly, because a name that is not found leaves its field
        ''' Nothing and the matching Column property then returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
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
            Me.columnValidatedBy = MyBase.Columns("ValidatedBy")
        End Sub
        
        ''' <summary>
        ''' Defines the schema. The order of the Columns.Add calls sets the column ordinals that
        ''' ItemArray and the 33-argument Add overload depend on, so inserting or moving a column
        ''' here means changing that overload and its array in step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Each column has no expression (Nothing) and maps as an XML element, so it holds
            ' stored data rather than a computed value, and it is written as a child element when
            ' the DataSet is serialized.
            Me.columnqCTMID = New Global.System.Data.DataColumn("qCTMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCTMID)
            Me.columnqBlockID = New Global.System.Data.DataColumn("qBlockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBlockID)
            Me.columnqAllocationID = New Global.System.Data.DataColumn("qAllocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAllocationID)
            Me.columnBrokerBIC = New Global.System.Data.DataColumn("BrokerBIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerBIC)
            Me.columnClientBIC = New Global.System.Data.DataColumn("ClientBIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientBIC)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnDealPrice = New Global.System.Data.DataColumn("DealPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealPrice)
            Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettCurrency)
            Me.columnBlock_Quantity = New Global.System.Data.DataColumn("Block_Quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Quantity)
            Me.columnBlock_GrossProceed = New Global.System.Data.DataColumn("Block_GrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_GrossProceed)
            Me.columnBlock_Commission = New Global.System.Data.DataColumn("Block_Commission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Commission)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnAllocationQuantity = New Global.System.Data.DataColumn("AllocationQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllocationQuantity)
            Me.columnAllocationGrossProceed = New Global.System.Data.DataColumn("AllocationGrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllocationGrossProceed)
            Me.columnAllocationNetProceed = New Global.System.Data.DataColumn("AllocationNetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllocationNetProceed)
            Me.columnAllocationCommission = New Global.System.Data.DataColumn("AllocationCommission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllocationCommission)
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
            Me.columnMatchStatus = New Global.System.Data.DataColumn("MatchStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchStatus)
            Me.columnSource = New Global.System.Data.DataColumn("Source", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSource)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnBrokerRefNo = New Global.System.Data.DataColumn("BrokerRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerRefNo)
            Me.columnCycle = New Global.System.Data.DataColumn("Cycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCycle)
            Me.columnValidated = New Global.System.Data.DataColumn("Validated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidated)
            Me.columnValidatedDate = New Global.System.Data.DataColumn("ValidatedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidatedDate)
            Me.columnValidatedBy = New Global.System.Data.DataColumn("ValidatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidatedBy)
            ' The last argument True makes this unique constraint the table's primary key on
            ' qCTMID, which is what FindByqCTMID's Rows.Find needs, and it rejects a second row
            ' with the same qCTMID.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCTMID}, true))
            ' Together with the primary key, these three settings mean qCTMID must be present,
            ' distinct across rows and no longer than 19 characters.
            Me.columnqCTMID.AllowDBNull = false
            Me.columnqCTMID.Unique = true
            Me.columnqCTMID.MaxLength = 19
            ' qBlockID and qAllocationID share qCTMID's 19-character limit but are not unique, so
            ' several rows may carry the same block or allocation id.
            Me.columnqBlockID.AllowDBNull = false
            Me.columnqBlockID.MaxLength = 19
            Me.columnqAllocationID.AllowDBNull = false
            Me.columnqAllocationID.MaxLength = 19
            Me.columnBrokerBIC.AllowDBNull = false
            Me.columnBrokerBIC.MaxLength = 50
            Me.columnClientBIC.AllowDBNull = false
            Me.columnClientBIC.MaxLength = 50
            Me.columnqProductType.AllowDBNull = false
            ' Three-character limit: a value of "EQTY" would be rejected when assigned to a row.
            Me.columnqProductType.MaxLength = 3
            Me.columnqTrnCode.AllowDBNull = false
            ' At most two characters, the tightest limit in this table.
            Me.columnqTrnCode.MaxLength = 2
            Me.columnTradeDate.AllowDBNull = false
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnDealPrice.AllowDBNull = false
            Me.columnSettleDate.AllowDBNull = false
            Me.columnSettCurrency.AllowDBNull = false
            ' SettCurrency is capped at 3 characters, the same limit as qProductType and Source.
            Me.columnSettCurrency.MaxLength = 3
            Me.columnBlock_Quantity.AllowDBNull = false
            Me.columnBlock_GrossProceed.AllowDBNull = false
            Me.columnBlock_Commission.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnAllocationQuantity.AllowDBNull = false
            Me.columnAllocationGrossProceed.AllowDBNull = false
            Me.columnAllocationNetProceed.AllowDBNull = false
            Me.columnAllocationCommission.AllowDBNull = false
            Me.columnClearingFee.AllowDBNull = false
            Me.columnStampDuty.AllowDBNull = false
            Me.columnGST.AllowDBNull = false
            Me.columnAccInt.AllowDBNull = false
            Me.columnOtherFee.AllowDBNull = false
            Me.columnMatchStatus.AllowDBNull = false
            Me.columnMatchStatus.MaxLength = 25
            Me.columnSource.AllowDBNull = false
            Me.columnSource.MaxLength = 3
            Me.columnRemarks.AllowDBNull = false
            ' MaxLength is Integer.MaxValue here, so in effect there is no length limit; the
            ' non-null rule on the line above still applies.
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnBrokerRefNo.AllowDBNull = false
            Me.columnBrokerRefNo.MaxLength = 50
            ' MaxLength is only set on String columns; the Integer, Boolean, Date, Double and
            ' Decimal columns get just AllowDBNull = False.
            Me.columnCycle.AllowDBNull = false
            Me.columnValidated.AllowDBNull = false
            Me.columnValidatedDate.AllowDBNull = false
            Me.columnValidatedBy.AllowDBNull = false
            Me.columnValidatedBy.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a new, detached typed row; set all 33 columns on it before passing it to
        ''' AddFoCTMPositionTrnRow, as none of them may be DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFoCTMPositionTrnRow() As FoCTMPositionTrnRow
            Return CType(Me.NewRow,FoCTMPositionTrnRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this to build each row, so every row this table creates is a
        ''' FoCTMPositionTrnRow, which the casts in Item, NewFoCTMPositionTrnRow and
        ''' AddFoCTMPositionTrnRow depend on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoCTMPositionTrnRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table so that row arrays it creates use
        ''' FoCTMPositionTrnRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoCTMPositionTrnRow)
        End Function
        
        ''' <summary>
        ''' Runs after a row change has been applied. The base call raises the standard RowChanged
        ''' event first, so those handlers see the change before the typed event fires.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The typed event is raised only when a handler is attached, so the wrapper event
            ' object is not allocated when no one is listening.
            If (Not (Me.FoCTMPositionTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent FoCTMPositionTrnRowChanged(Me, New FoCTMPositionTrnRowChangeEvent(CType(e.Row,FoCTMPositionTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a row change is applied. An exception thrown by a handler of either event
        ''' propagates to the code that made the change, and the change is not applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Same guard as in OnRowChanged: the cast of e.Row and the new event object are only
            ' created when a handler is attached, and e.Action is passed through unchanged.
            If (Not (Me.FoCTMPositionTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent FoCTMPositionTrnRowChanging(Me, New FoCTMPositionTrnRowChangeEvent(CType(e.Row,FoCTMPositionTrnRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
