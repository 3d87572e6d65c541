' Defines the schema, lookup and change notification of a typed DataTable whose rows each hold a
' block and allocation record keyed by qCTMID. InitClass builds the 33 columns in a fixed order,
' makes qCTMID the unique primary key, marks every column non-nullable and caps string lengths.
' InitVars binds the column fields to those columns by name and must run again whenever a copy is
' made, as Clone does. Rows come from NewRow, which routes through NewRowFromBuilder so every row
' is the typed row class. Row changes are passed to the base table first and then re-raised as
' typed events.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_UtilityService
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoCTMPositionTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoCTMPositionTrnRow)
        
        ''' <summary>
        ''' Exposes the Decimal Block_Quantity column; InitClass marks it non-nullable, so a row
        ''' cannot be added until this column has a value, even if that value is zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Block_QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Quantity
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column field that InitVars rebinds after Clone, so on a cloned table this
        ''' property refers to the copy's own Block_GrossProceed column rather than the source's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Block_GrossProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_GrossProceed
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal, non-nullable column; indexing a row with this column object skips the lookup by
        ''' name that indexing with the string "Block_Commission" would need.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Block_CommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Commission
            End Get
        End Property
        
        ''' <summary>
        ''' String column capped at 15 characters by InitClass; assigning a 16-character value
        ''' throws an ArgumentException as soon as it is assigned, not later when the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal, non-nullable column that takes the 17th position (index 16) in the value order
        ''' used by AddFoCTMPositionTrnRow, directly after qFundCode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AllocationQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllocationQuantity
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal, non-nullable column with no range check, so negative and zero amounts are both
        ''' accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AllocationGrossProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllocationGrossProceed
            End Get
        End Property
        
        ''' <summary>
        ''' The column has no Expression, so the table does not derive it from the gross proceed and
        ''' the fees; any arithmetic relation between these amounts has to be kept by whoever writes
        ''' the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AllocationNetProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllocationNetProceed
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal, non-nullable column; like the other amount columns it has no default, so a row
        ''' built with NewFoCTMPositionTrnRow needs it set explicitly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AllocationCommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllocationCommission
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal, non-nullable fee column, the first of the five fee columns that InitClass adds
        ''' after AllocationCommission.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClearingFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClearingFee
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal, non-nullable column placed between ClearingFee and GST in the column order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampDutyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStampDuty
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal, non-nullable column; the name is used as given and carries no computed value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGST
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal, non-nullable column that sits at index 23 in the column order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccInt
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal, non-nullable column that ends the run of nine Decimal columns following
        ''' qFundCode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFee
            End Get
        End Property
        
        ''' <summary>
        ''' String column capped at 25 characters and non-nullable; no list of allowed values is
        ''' enforced here, so any string within that length is accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MatchStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatchStatus
            End Get
        End Property
        
        ''' <summary>
        ''' String column capped at 3 characters; a 4-character value is rejected when assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSource
            End Get
        End Property
        
        ''' <summary>
        ''' MaxLength is Integer.MaxValue, so length is effectively unlimited, but the column still
        ''' rejects DBNull and every row needs a string value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        ''' <summary>
        ''' String column capped at 50 characters; unlike qCTMID it carries no unique constraint, so
        ''' several rows may share one value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerRefNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrokerRefNo
            End Get
        End Property
        
        ''' <summary>
        ''' Integer column, the only Integer column in the table; it is non-nullable and has no
        ''' range check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCycle
            End Get
        End Property
        
        ''' <summary>
        ''' Boolean column with no default value and AllowDBNull false, so each row must be given
        ''' True or False before it can be added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValidatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidated
            End Get
        End Property
        
        ''' <summary>
        ''' Date column that is non-nullable regardless of the Validated value, so a row whose
        ''' Validated is False still needs a date here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValidatedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidatedDate
            End Get
        End Property
        
        ''' <summary>
        ''' String column capped at 50 characters and non-nullable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValidatedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidatedBy
            End Get
        End Property
        
        ''' <summary>
        ''' Returns Rows.Count, which includes rows marked Deleted that have not yet been accepted;
        ''' Browsable(false) keeps it out of designer property grids.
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
        ''' Zero-based typed indexer; the cast holds because NewRowFromBuilder makes every row the
        ''' typed class, and an index outside 0 to Count-1 throws IndexOutOfRangeException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoCTMPositionTrnRow
            Get
                Return CType(Me.Rows(index),FoCTMPositionTrnRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Appends a row that was created by this table's NewRow or NewFoCTMPositionTrnRow; a row
        ''' from another table or one already added throws ArgumentException, and the non-null and
        ''' unique-key checks run at this call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddFoCTMPositionTrnRow(ByVal row As FoCTMPositionTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and appends a row in one step and returns the attached row; the
        ''' parameters follow the exact column order that InitClass sets up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ' NewRow goes through NewRowFromBuilder, so this cast matches the actual object; the
            ' row stays detached until Rows.Add.
            Dim rowFoCTMPositionTrnRow As FoCTMPositionTrnRow = CType(Me.NewRow,FoCTMPositionTrnRow)
            ' ItemArray assigns by position, so this array must keep the InitClass column order:
            ' index 0 goes to qCTMID, index 7 to TradeDate and index 10 to SettleDate. A column
            ' added to InitClass needs a matching parameter at the same position.
            Dim columnValuesArray() As Object = New Object() {qCTMID, qBlockID, qAllocationID, BrokerBIC, ClientBIC, qProductType, qTrnCode, TradeDate, qStockCode, DealPrice, SettleDate, SettCurrency, Block_Quantity, Block_GrossProceed, Block_Commission, qFundCode, AllocationQuantity, AllocationGrossProceed, AllocationNetProceed, AllocationCommission, ClearingFee, StampDuty, GST, AccInt, OtherFee, MatchStatus, Source, Remarks, BrokerRefNo, Cycle, Validated, ValidatedDate, ValidatedBy}
            ' Each value is type-converted and length-checked on assignment, so a qProductType of
            ' four characters fails here, before the row reaches the table.
            rowFoCTMPositionTrnRow.ItemArray = columnValuesArray
            ' Adding enforces the primary key; a qCTMID already present throws ConstraintException
            ' and the row is not added, so the Return below is not reached.
            Me.Rows.Add(rowFoCTMPositionTrnRow)
            Return rowFoCTMPositionTrnRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by its primary key and returns Nothing when no row matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqCTMID(ByVal qCTMID As String) As FoCTMPositionTrnRow
            ' Rows.Find relies on Constraint1 having made qCTMID the primary key; string matching
            ' follows the table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {qCTMID}),FoCTMPositionTrnRow)
        End Function
        
        ''' <summary>
        ''' Copies the table structure and constraints without any rows, and returns the typed
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone obtains its new table through CreateInstance, so the result is this
            ' typed class and the cast succeeds.
            Dim cln As FoCTMPositionTrnDataTable = CType(MyBase.Clone,FoCTMPositionTrnDataTable)
            ' Points the column fields at the copy's own columns; without this the copy's typed
            ' column properties would not refer to its columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returns an empty table of this typed class, which the base table uses when it needs a
        ''' new instance, as in Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FoCTMPositionTrnDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each column field by name to an existing column; a name that is not found leaves
        ''' its field Nothing, and the matching property then returns Nothing. It has to run after
        ''' the columns exist.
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
        ''' Builds the schema once: the order of the Columns.Add calls fixes each column's position,
        ''' which AddFoCTMPositionTrnRow depends on, and the constraints and limits are applied only
        ''' after every column exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Every column is created with no expression and MappingType.Element, so none is
            ' computed and each is written to XML as a child element.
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
            ' TradeDate is the first of the three Date columns; SettleDate and ValidatedDate are
            ' the other two.
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            ' DealPrice is the only Double column, while the amount columns are Decimal, so values
            ' written here are stored as Double.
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
            ' Cycle is the only Integer column; Validated after it is the only Boolean column.
            Me.columnCycle = New Global.System.Data.DataColumn("Cycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCycle)
            Me.columnValidated = New Global.System.Data.DataColumn("Validated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidated)
            Me.columnValidatedDate = New Global.System.Data.DataColumn("ValidatedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidatedDate)
            Me.columnValidatedBy = New Global.System.Data.DataColumn("ValidatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidatedBy)
            ' The final argument True makes this constraint the table's PrimaryKey on qCTMID,
            ' which FindByqCTMID needs; a duplicate key then fails at Rows.Add with
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCTMID}, true))
            Me.columnqCTMID.AllowDBNull = false
            ' Restates the uniqueness that Constraint1 already enforces on the same column.
            Me.columnqCTMID.Unique = true
            ' The three ID columns are each capped at 19 characters, so a 20-character identifier
            ' is rejected on assignment.
            Me.columnqCTMID.MaxLength = 19
            Me.columnqBlockID.AllowDBNull = false
            Me.columnqBlockID.MaxLength = 19
            Me.columnqAllocationID.AllowDBNull = false
            Me.columnqAllocationID.MaxLength = 19
            Me.columnBrokerBIC.AllowDBNull = false
            Me.columnBrokerBIC.MaxLength = 50
            Me.columnClientBIC.AllowDBNull = false
            Me.columnClientBIC.MaxLength = 50
            Me.columnqProductType.AllowDBNull = false
            ' qProductType allows at most 3 characters and qTrnCode at most 2, the tightest limits
            ' in the table.
            Me.columnqProductType.MaxLength = 3
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.MaxLength = 2
            Me.columnTradeDate.AllowDBNull = false
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnDealPrice.AllowDBNull = false
            Me.columnSettleDate.AllowDBNull = false
            Me.columnSettCurrency.AllowDBNull = false
            Me.columnSettCurrency.MaxLength = 3
            ' Numeric columns receive only the non-null rule: no range or sign check is applied to
            ' any of them.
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
            ' Integer.MaxValue, the largest possible limit, so Remarks is effectively uncapped.
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnBrokerRefNo.AllowDBNull = false
            Me.columnBrokerRefNo.MaxLength = 50
            Me.columnCycle.AllowDBNull = false
            Me.columnValidated.AllowDBNull = false
            Me.columnValidatedDate.AllowDBNull = false
            Me.columnValidatedBy.AllowDBNull = false
            Me.columnValidatedBy.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row whose columns have no default values; because every column
        ''' rejects DBNull, all 33 must be set before AddFoCTMPositionTrnRow(row), or Add throws
        ''' NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFoCTMPositionTrnRow() As FoCTMPositionTrnRow
            Return CType(Me.NewRow,FoCTMPositionTrnRow)
        End Function
        
        ''' <summary>
        ''' Called by NewRow to build each row, which makes every row in this table the typed class
        ''' and keeps the casts elsewhere valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoCTMPositionTrnRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table so that row arrays it creates use that
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoCTMPositionTrnRow)
        End Function
        
        ''' <summary>
        ''' Runs after a row change is committed: the base call raises the untyped RowChanged event
        ''' first, then the typed event follows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Skips building the typed event arguments when no handler is attached; the cast of
            ' e.Row holds because of NewRowFromBuilder.
            If (Not (Me.FoCTMPositionTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent FoCTMPositionTrnRowChanged(Me, New FoCTMPositionTrnRowChangeEvent(CType(e.Row,FoCTMPositionTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a row change is applied; an exception thrown by a handler of either event
        ''' cancels the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base RowChanging event fires before the typed one, so untyped handlers see the
            ' change first.
            MyBase.OnRowChanging(e)
            If (Not (Me.FoCTMPositionTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent FoCTMPositionTrnRowChanging(Me, New FoCTMPositionTrnRowChangeEvent(CType(e.Row,FoCTMPositionTrnRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
