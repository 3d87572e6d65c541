' Defines the typed table nested in DsProGenFo that holds FoCTMPositionTrnRow records across 33
' columns, keyed by qCTMID. InitClass creates the columns in a fixed order and attaches their
' constraints, and InitVars rebinds the column fields to a table's existing columns by name. The
' Column properties hand out those fields. NewRow routes through NewRowFromBuilder, so every row
' is a FoCTMPositionTrnRow; the rows are then filled positionally by AddFoCTMPositionTrnRow or
' added whole. Changes pass through OnRowChanging and OnRowChanged, which forward to the typed
' events only when a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_RadarDerivative
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class FoCTMPositionTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoCTMPositionTrnRow)
            
            ''' <summary>
            ''' Each Column property returns the DataColumn object held in a field that InitClass or
            ''' InitVars fills in. Callers can use it to index rows, build expressions or bind
            ''' controls without looking the column up by name. It returns Nothing if the field has
            ''' not been set yet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property Block_QuantityColumn() As Global.System.Data.DataColumn
                Get
                    ' The returned column is typed Decimal and does not allow nulls, so every row
                    ' must carry a block quantity before it is added.
                    Return Me.columnBlock_Quantity
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property Block_GrossProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBlock_GrossProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property Block_CommissionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBlock_Commission
                End Get
            End Property
            
            ''' <summary>
            ''' qFundCode is a non-null String column capped at 15 characters by InitClass, so
            ''' longer values are rejected when assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' The Allocation columns sit next to the Block columns with the same Decimal type. The
            ''' table stores both levels in one row, and nothing here checks that allocation figures
            ''' add up to the block figures.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AllocationQuantityColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAllocationQuantity
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AllocationGrossProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAllocationGrossProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AllocationNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAllocationNetProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AllocationCommissionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAllocationCommission
                End Get
            End Property
            
            ''' <summary>
            ''' ClearingFee, StampDuty, GST, AccInt and OtherFee are all non-null Decimal columns. A
            ''' row with no such charge still needs an explicit value, for example 0D, rather than
            ''' DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ClearingFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClearingFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property StampDutyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStampDuty
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property GSTColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGST
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AccIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccInt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property OtherFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOtherFee
                End Get
            End Property
            
            ''' <summary>
            ''' MatchStatus is a non-null String column limited to 25 characters, and this table
            ''' does not restrict it to any fixed set of values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property MatchStatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMatchStatus
                End Get
            End Property
            
            ''' <summary>
            ''' Source is limited to 3 characters, so a value such as "ABCD" fails the MaxLength
            ''' check set in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SourceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSource
                End Get
            End Property
            
            ''' <summary>
            ''' Remarks has MaxLength set to Integer.MaxValue, so it is effectively unbounded. It
            ''' still rejects DBNull, so callers with no remark must store a non-null string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BrokerRefNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBrokerRefNo
                End Get
            End Property
            
            ''' <summary>
            ''' Cycle is the only Integer column in the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CycleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCycle
                End Get
            End Property
            
            ''' <summary>
            ''' Validated, ValidatedDate and ValidatedBy are all non-null. An unvalidated row must
            ''' still carry a date and a user string, because DBNull is not accepted for any of
            ''' them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ValidatedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValidated
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ValidatedDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValidatedDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ValidatedByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValidatedBy
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides this property from designer property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Count is a shortcut for Rows.Count, so it includes rows whose RowState is
                    ' Deleted until changes are accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' This default property lets callers write table(i) to get a typed row. An index
            ''' outside 0 to Count - 1 raises the exception that Rows(index) throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoCTMPositionTrnRow
                Get
                    ' The cast always succeeds for rows created by this table, because
                    ' NewRowFromBuilder builds each of them as a FoCTMPositionTrnRow.
                    Return CType(Me.Rows(index),FoCTMPositionTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events carry a FoCTMPositionTrnRowChangeEvent, so handlers get the
            ''' typed row without casting. Changing is raised before a change completes and Changed
            ''' after it.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FoCTMPositionTrnRowChanging As FoCTMPositionTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FoCTMPositionTrnRowChanged As FoCTMPositionTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FoCTMPositionTrnRowDeleting As FoCTMPositionTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FoCTMPositionTrnRowDeleted As FoCTMPositionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' This overload adds a row the caller has already built, normally from
            ''' NewFoCTMPositionTrnRow. Rows.Add checks every constraint at this point, so a
            ''' duplicate qCTMID or a null in any column raises an exception and the row stays
            ''' detached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddFoCTMPositionTrnRow(ByVal row As FoCTMPositionTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The parameters must stay in the same order as the columns created in InitClass,
            ''' because they are copied positionally into ItemArray. For example, the tenth
            ''' argument, DealPrice, lands in the tenth column, which is the Double column
            ''' DealPrice.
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
                ' NewRow produces a detached row that already has this table's schema, so
                ' ItemArray can be assigned before the row joins the table.
                Dim rowFoCTMPositionTrnRow As FoCTMPositionTrnRow = CType(Me.NewRow,FoCTMPositionTrnRow)
                ' The array holds exactly 33 values, one per column in creation order. Reordering
                ' either this list or the column creation in InitClass would silently put values
                ' into the wrong columns or fail type conversion.
                Dim columnValuesArray() As Object = New Object() {qCTMID, qBlockID, qAllocationID, BrokerBIC, ClientBIC, qProductType, qTrnCode, TradeDate, qStockCode, DealPrice, SettleDate, SettCurrency, Block_Quantity, Block_GrossProceed, Block_Commission, qFundCode, AllocationQuantity, AllocationGrossProceed, AllocationNetProceed, AllocationCommission, ClearingFee, StampDuty, GST, AccInt, OtherFee, MatchStatus, Source, Remarks, BrokerRefNo, Cycle, Validated, ValidatedDate, ValidatedBy}
                ' Assigning ItemArray converts and checks each value against its column. A string
                ' longer than the column's MaxLength fails here, for example a three-character
                ' qTrnCode against its limit of 2.
                rowFoCTMPositionTrnRow.ItemArray = columnValuesArray
                ' Adding the row enforces the qCTMID primary key, so a second row with an existing
                ' qCTMID raises a ConstraintException and nothing is added.
                Me.Rows.Add(rowFoCTMPositionTrnRow)
                Return rowFoCTMPositionTrnRow
            End Function
            
            ''' <summary>
            ''' The lookup depends on the primary key that InitClass sets on qCTMID, because
            ''' Rows.Find searches only by primary key. It returns Nothing when no row has the given
            ''' qCTMID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqCTMID(ByVal qCTMID As String) As FoCTMPositionTrnRow
                ' The key is passed as a one-element array because the primary key has exactly one
                ' column.
                Return CType(Me.Rows.Find(New Object() {qCTMID}),FoCTMPositionTrnRow)
            End Function
            
            ''' <summary>
            ''' The clone copies the schema but not the rows. MyBase.Clone builds the new table
            ''' through CreateInstance, which is why the cast to FoCTMPositionTrnDataTable holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As FoCTMPositionTrnDataTable = CType(MyBase.Clone,FoCTMPositionTrnDataTable)
                ' InitVars must run on the clone so that its column fields point at the clone's
                ' own columns. Without it, the Column properties of the clone would not return
                ' that table's columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' CreateInstance lets base-class operations such as Clone produce this typed table
            ''' rather than a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New FoCTMPositionTrnDataTable()
            End Function
            
            ''' <summary>
            ''' InitVars re-reads each column field by name from an existing column collection
            ''' instead of creating new columns. A name with no matching column leaves that field as
            ''' Nothing, because the string indexer returns Nothing for an unknown name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' The names looked up here must match the names given in InitClass exactly, or the
                ' corresponding Column property stops returning a usable column.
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
            ''' InitClass creates all 33 columns and then their constraints. The order of the
            ''' Columns.Add calls fixes each column's position, and the positional ItemArray
            ''' assignment in AddFoCTMPositionTrnRow relies on that position.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Every column uses MappingType.Element with no expression (Nothing), so each
                ' column stores its own value and maps to a child element when the data is written
                ' as XML.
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
                ' The final True argument makes this unique constraint the table's primary key.
                ' FindByqCTMID and Rows.Find both need that key.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCTMID}, true))
                ' Every column in the table is marked AllowDBNull = false, so a row cannot be
                ' added until all 33 values are non-null.
                Me.columnqCTMID.AllowDBNull = false
                ' Setting Unique repeats the uniqueness that the primary key constraint above
                ' already enforces on qCTMID.
                Me.columnqCTMID.Unique = true
                ' qCTMID, qBlockID and qAllocationID all share a 19-character limit, so an
                ' identifier of 20 characters is rejected on assignment.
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
                ' qProductType and SettCurrency are capped at 3 characters and qTrnCode at 2,
                ' which makes these the tightest string limits in the table.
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
                ' Integer.MaxValue as MaxLength places no practical limit on Remarks.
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
            ''' The returned row is detached, and all its columns start at their defaults. Callers
            ''' must set every column, since none allows DBNull, before passing the row to
            ''' AddFoCTMPositionTrnRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewFoCTMPositionTrnRow() As FoCTMPositionTrnRow
                Return CType(Me.NewRow,FoCTMPositionTrnRow)
            End Function
            
            ''' <summary>
            ''' Every NewRow call on this table ends here, which guarantees that each row the table
            ''' creates is a FoCTMPositionTrnRow. The casts elsewhere in the class rely on that.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FoCTMPositionTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' Reporting the row type lets the base table create arrays of FoCTMPositionTrnRow when
            ''' it returns groups of rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoCTMPositionTrnRow)
            End Function
            
            ''' <summary>
            ''' The base method runs first, so handlers of the plain RowChanged event fire before
            ''' the typed FoCTMPositionTrnRowChanged event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The check on the event's backing field skips building the typed event arguments
                ' when no handler is attached.
                If (Not (Me.FoCTMPositionTrnRowChangedEvent) Is Nothing) Then
                    ' The row is cast to the typed class and the original action, such as Add or
                    ' Change, is passed through unchanged.
                    RaiseEvent FoCTMPositionTrnRowChanged(Me, New FoCTMPositionTrnRowChangeEvent(CType(e.Row,FoCTMPositionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Row changes reach this method before they complete. An exception thrown by a handler
            ''' of either the base or the typed event propagates out of the change that triggered
            ''' it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' As in OnRowChanged, the typed arguments are built only when at least one handler
                ' is attached to FoCTMPositionTrnRowChanging.
                If (Not (Me.FoCTMPositionTrnRowChangingEvent) Is Nothing) Then
                    ' Handlers receive the row in its pending state together with the
                    ' DataRowAction that describes the change in progress.
                    RaiseEvent FoCTMPositionTrnRowChanging(Me, New FoCTMPositionTrnRowChangeEvent(CType(e.Row,FoCTMPositionTrnRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
