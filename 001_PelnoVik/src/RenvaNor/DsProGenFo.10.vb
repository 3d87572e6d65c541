' Exposes the FoCTMPositionTrn table of the DsProGenFo DataSet as a strongly typed table: named
' column accessors, typed row creation and lookup, cloning, and typed row-change events. InitClass
' builds the 33 columns in a fixed order, sets their types and limits, and makes qCTMID the
' primary key. AddFoCTMPositionTrnRow fills a row by position and so depends on that column order,
' while FindByqCTMID depends on that primary key. The column fields are shared state: InitClass
' creates them, InitVars re-reads them by name after Clone, and each Column property returns them.
' NewRowFromBuilder makes every new row a FoCTMPositionTrnRow, which is why the casts in Item,
' NewFoCTMPositionTrnRow and the event overrides succeed.
Option Strict Off
Option Explicit On



Namespace RenvaNor
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class FoCTMPositionTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoCTMPositionTrnRow)
            
            ''' <summary>
            ''' Returns the field InitClass assigns rather than looking the column up by name, so it
            ''' is only as current as the last InitClass or InitVars call; the column holds a
            ''' non-null Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Block_QuantityColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBlock_Quantity
                End Get
            End Property
            
            ''' <summary>
            ''' Non-null Decimal column, at ordinal 13 in the order InitClass adds columns, which is
            ''' also its position in the ItemArray built by AddFoCTMPositionTrnRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Block_GrossProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBlock_GrossProceed
                End Get
            End Property
            
            ''' <summary>
            ''' Non-null Decimal column; like every column in this table it rejects DBNull when a
            ''' row is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Block_CommissionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBlock_Commission
                End Get
            End Property
            
            ''' <summary>
            ''' String column capped at 15 characters by InitClass; a longer value raises an
            ''' ArgumentException when it is assigned to a row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' Non-null Decimal column, the first of the four Allocation columns that sit right
            ''' after qFundCode in column order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AllocationQuantityColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAllocationQuantity
                End Get
            End Property
            
            ''' <summary>
            ''' Non-null Decimal column; Decimal keeps money amounts exact, unlike the Double used
            ''' for DealPrice.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AllocationGrossProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAllocationGrossProceed
                End Get
            End Property
            
            ''' <summary>
            ''' Non-null Decimal column; nothing in this table computes it from the other amount
            ''' columns, so callers must supply it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AllocationNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAllocationNetProceed
                End Get
            End Property
            
            ''' <summary>
            ''' Non-null Decimal column, the last Allocation column, followed in column order by the
            ''' five charge columns ClearingFee to OtherFee.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AllocationCommissionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAllocationCommission
                End Get
            End Property
            
            ''' <summary>
            ''' Non-null Decimal column; a zero charge must be stored as 0, not left as DBNull, or
            ''' adding the row fails.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClearingFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClearingFee
                End Get
            End Property
            
            ''' <summary>
            ''' Non-null Decimal column, at ordinal 21 in the column order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StampDutyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStampDuty
                End Get
            End Property
            
            ''' <summary>
            ''' Non-null Decimal column, at ordinal 22 in the column order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGST
                End Get
            End Property
            
            ''' <summary>
            ''' Non-null Decimal column, at ordinal 23 in the column order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccInt
                End Get
            End Property
            
            ''' <summary>
            ''' Non-null Decimal column, the last of the amount columns at ordinal 24.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOtherFee
                End Get
            End Property
            
            ''' <summary>
            ''' String column capped at 25 characters and not nullable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MatchStatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMatchStatus
                End Get
            End Property
            
            ''' <summary>
            ''' String column capped at 3 characters; for example a four-letter value is rejected
            ''' with an ArgumentException when set on a row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SourceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSource
                End Get
            End Property
            
            ''' <summary>
            ''' String column whose MaxLength is Integer.MaxValue, so in practice only the non-null
            ''' rule limits it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            ''' <summary>
            ''' String column capped at 50 characters and not nullable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerRefNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBrokerRefNo
                End Get
            End Property
            
            ''' <summary>
            ''' Integer column; DataRow converts values set through ItemArray to this type, so a
            ''' value that cannot convert fails at assignment.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CycleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCycle
                End Get
            End Property
            
            ''' <summary>
            ''' Boolean column that is not nullable, so every row must carry an explicit True or
            ''' False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValidatedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValidated
                End Get
            End Property
            
            ''' <summary>
            ''' Date column that is not nullable, so a row needs a date here even when Validated is
            ''' False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValidatedDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValidatedDate
                End Get
            End Property
            
            ''' <summary>
            ''' String column capped at 50 characters and not nullable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValidatedByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValidatedBy
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) hides the property from designer property grids; the value is the
            ''' live row count, including rows marked Deleted but not yet removed by AcceptChanges.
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
            ''' Indexes Rows by position and casts the result; the cast works because
            ''' NewRowFromBuilder creates every row as FoCTMPositionTrnRow, and an index outside 0
            ''' to Count - 1 makes the DataRowCollection indexer throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoCTMPositionTrnRow
                Get
                    Return CType(Me.Rows(index),FoCTMPositionTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Adds a row made by NewFoCTMPositionTrnRow on this table; a row already attached to a
            ''' table or made by another table is refused by Rows.Add, and any null column or a
            ''' duplicate qCTMID raises an exception there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFoCTMPositionTrnRow(ByVal row As FoCTMPositionTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call; the 33 arguments must arrive in the
            ''' same order as the columns InitClass adds, because the values are applied by
            ''' position, not by name.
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
                ' NewRow goes through NewRowFromBuilder, so the detached row is already of the
                ' typed row class and the cast succeeds.
                Dim rowFoCTMPositionTrnRow As FoCTMPositionTrnRow = CType(Me.NewRow,FoCTMPositionTrnRow)
                ' Position in this array is the column ordinal: qCTMID lands in column 0,
                ' Block_Quantity in column 12, and ValidatedBy in column 32, so reordering columns
                ' in InitClass without reordering this array would put values into the wrong
                ' columns.
                Dim columnValuesArray() As Object = New Object() {qCTMID, qBlockID, qAllocationID, BrokerBIC, ClientBIC, qProductType, qTrnCode, TradeDate, qStockCode, DealPrice, SettleDate, SettCurrency, Block_Quantity, Block_GrossProceed, Block_Commission, qFundCode, AllocationQuantity, AllocationGrossProceed, AllocationNetProceed, AllocationCommission, ClearingFee, StampDuty, GST, AccInt, OtherFee, MatchStatus, Source, Remarks, BrokerRefNo, Cycle, Validated, ValidatedDate, ValidatedBy}
                ' Setting ItemArray converts each value to its column type and checks MaxLength;
                ' if it throws, the row is still detached and the table is unchanged.
                rowFoCTMPositionTrnRow.ItemArray = columnValuesArray
                ' Rows.Add is where the non-null rules and the qCTMID unique constraint are
                ' checked; a second row with an existing qCTMID throws ConstraintException and is
                ' not added.
                Me.Rows.Add(rowFoCTMPositionTrnRow)
                ' The row returned is attached, so later edits to it raise the RowChanging and
                ' RowChanged events below.
                Return rowFoCTMPositionTrnRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by its qCTMID primary key and returns Nothing when no row matches.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqCTMID(ByVal qCTMID As String) As FoCTMPositionTrnRow
                ' Rows.Find works only because InitClass made qCTMID the primary key; the
                ' one-element array matches that single-column key, and string matching follows
                ' the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qCTMID}),FoCTMPositionTrnRow)
            End Function
            
            ''' <summary>
            ''' Copies the table's schema into a new instance produced through CreateInstance, then
            ''' rebinds the column fields on the copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies structure and constraints but no rows, so the returned
                ' table starts empty.
                Dim cln As FoCTMPositionTrnDataTable = CType(MyBase.Clone,FoCTMPositionTrnDataTable)
                ' Without this step the copy's column fields would not refer to the copy's own
                ' DataColumn objects, and its Column properties and typed row accessors would read
                ' the wrong columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class whenever it needs a fresh table of this type, as in Clone,
            ''' so copies keep the typed class rather than becoming a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New FoCTMPositionTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every column field by looking it up by name in the current Columns
            ''' collection; a name that is not present leaves its field as Nothing, since the
            ''' collection's string indexer returns Nothing rather than throwing.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is created and added in turn, and the order of these Add calls fixes
                ' the ordinals that AddFoCTMPositionTrnRow relies on; MappingType.Element makes
                ' WriteXml write each value as a child element.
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
                ' The third argument True makes this unique constraint the table's primary key on
                ' qCTMID, which is what FindByqCTMID searches and what rejects duplicate qCTMID
                ' values on add.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCTMID}, true))
                ' From here every column is marked non-nullable, so a row from
                ' NewFoCTMPositionTrnRow must have each column set before it is added, or Rows.Add
                ' throws NoNullAllowedException.
                Me.columnqCTMID.AllowDBNull = false
                Me.columnqCTMID.Unique = true
                ' MaxLength applies only to the String columns; a qCTMID of 20 characters is
                ' rejected at assignment, while 19 is accepted.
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
                ' Two very short limits: qProductType allows 3 characters and qTrnCode only 2.
                Me.columnqProductType.MaxLength = 3
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnTradeDate.AllowDBNull = false
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                ' DealPrice is the only Double column; every other amount is Decimal, so rounding
                ' behaves differently for it.
                Me.columnDealPrice.AllowDBNull = false
                Me.columnSettleDate.AllowDBNull = false
                Me.columnSettCurrency.AllowDBNull = false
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
                ' 2147483647 is Integer.MaxValue, which leaves Remarks effectively unlimited in
                ' length while still non-nullable.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnBrokerRefNo.AllowDBNull = false
                Me.columnBrokerRefNo.MaxLength = 50
                ' The non-string columns Cycle, Validated and ValidatedDate carry no MaxLength;
                ' only the non-null rule and the column type apply to them.
                Me.columnCycle.AllowDBNull = false
                Me.columnValidated.AllowDBNull = false
                Me.columnValidatedDate.AllowDBNull = false
                Me.columnValidatedBy.AllowDBNull = false
                Me.columnValidatedBy.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with this table's schema; it joins the table only when
            ''' passed to AddFoCTMPositionTrnRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoCTMPositionTrnRow() As FoCTMPositionTrnRow
                Return CType(Me.NewRow,FoCTMPositionTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this factory, which is why every row in this table,
                ' whether added here or loaded through a fill or merge, is a FoCTMPositionTrnRow.
                Return New FoCTMPositionTrnRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row class this table holds, so arrays of rows it
                ' creates internally use the typed row class.
                Return GetType(FoCTMPositionTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first so that handlers of the plain RowChanged event see the
                ' change before handlers of the typed event.
                MyBase.OnRowChanged(e)
                ' The typed event arguments are allocated only when at least one handler is
                ' attached, avoiding the work on every row change otherwise.
                If (Not (Me.FoCTMPositionTrnRowChangedEvent) Is Nothing) Then
                    ' Passes the same row and action (Add, Change, Delete and so on) as the base
                    ' event, with the row cast to the typed class.
                    RaiseEvent FoCTMPositionTrnRowChanged(Me, New FoCTMPositionTrnRowChangeEvent(CType(e.Row,FoCTMPositionTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' RowChanging fires before a change is accepted, so the base event and then the
                ' typed event both see the row before the action completes.
                MyBase.OnRowChanging(e)
                ' As in OnRowChanged, the event arguments are built only when a typed handler is
                ' attached.
                If (Not (Me.FoCTMPositionTrnRowChangingEvent) Is Nothing) Then
                    ' An exception thrown by a handler here propagates out of the row operation
                    ' that triggered it.
                    RaiseEvent FoCTMPositionTrnRowChanging(Me, New FoCTMPositionTrnRowChangeEvent(CType(e.Row,FoCTMPositionTrnRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
