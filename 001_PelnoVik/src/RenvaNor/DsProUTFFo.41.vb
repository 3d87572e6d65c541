' Gives typed, per-column access to two kinds of DataSet rows, aaUTFRSPOrderHstRow and
' FoUTFPositionTrnRow, both inheriting DataRow and nested in the DsProUTFFo DataSet. Each property
' has two halves. The getter reads the row's indexer with the matching DataColumn object from the
' owning table and casts the boxed cell with CType. The setter writes straight back through that
' indexer, so the DataRow itself keeps all values, row versions and change tracking.
' FoUTFPositionTrnRow's constructor captures its typed table once, and every one of its properties
' depends on that field having been set first. No property guards against DBNull, so reading a
' null cell throws instead of returning a default.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits DataSet
    
    Partial Public Class aaUTFRSPOrderHstRow
        Inherits DataRow
        
        ''' <summary>
        ''' Each property of this row type indexes the row with a DataColumn object taken from
        ''' tableaaUTFRSPOrderHst rather than with a column name, so no name lookup happens on each
        ''' call. The indexer throws ArgumentException if that column object belongs to a different
        ''' table than this row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFStockCode() As String
            Get
                ' CType converts the boxed cell back to String. When the cell holds DBNull.Value,
                ' the conversion throws InvalidCastException, so callers reading an optional field
                ' should test the row's IsNull for the same column first.
                Return CType(Me(Me.tableaaUTFRSPOrderHst.qUTFStockCodeColumn),String)
            End Get
            Set
                ' Assigning through the indexer stores the value in the row and raises the owning
                ' table's ColumnChanging and ColumnChanged events. It also moves an Unchanged row
                ' to Modified until AcceptChanges or RejectChanges is called.
                Me(Me.tableaaUTFRSPOrderHst.qUTFStockCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSPID() As String
            Get
                ' The getter reads the default row version. Between BeginEdit and EndEdit it
                ' therefore returns the proposed value just assigned, and after CancelEdit it
                ' returns the value held before the edit.
                Return CType(Me(Me.tableaaUTFRSPOrderHst.RSPIDColumn),String)
            End Get
            Set
                ' Once the row's RowState is Deleted, neither direction works: reads and writes
                ' through the indexer throw DeletedRowInaccessibleException.
                Me(Me.tableaaUTFRSPOrderHst.RSPIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IMNo() As String
            Get
                ' The cast adds no trimming or formatting, so whatever text the column holds,
                ' including any padding it was loaded with, reaches the caller unchanged.
                Return CType(Me(Me.tableaaUTFRSPOrderHst.IMNoColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHst.IMNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because the property is typed Decimal, assigning Nothing in VB stores 0D rather than
        ''' DBNull. For example, RegPayAmt = Nothing leaves the cell holding 0 and IsNull returning
        ''' False. Clearing the field needs a direct assignment of DBNull.Value through the row
        ''' indexer.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegPayAmt() As Decimal
            Get
                ' A boxed Decimal such as 1250.75 comes back unchanged, scale included. A DBNull
                ' cell throws InvalidCastException here instead of yielding 0.
                Return CType(Me(Me.tableaaUTFRSPOrderHst.RegPayAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHst.RegPayAmtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayCurr() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHst.PayCurrColumn),String)
            End Get
            Set
                ' The setter applies no rule of its own to the text. Only the column's own
                ' settings, such as a MaxLength or AllowDBNull on the table, can reject a value,
                ' and they do so by throwing.
                Me(Me.tableaaUTFRSPOrderHst.PayCurrColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                ' This accessor and the one of the same name on FoUTFPositionTrnRow read different
                ' columns of different tables. Nothing shares or synchronises their values between
                ' the two row types.
                Return CType(Me(Me.tableaaUTFRSPOrderHst.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHst.qBankAccNoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwiftCode() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHst.SwiftCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHst.SwiftCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Nothing to this Date property stores Date.MinValue, because VB converts
        ''' Nothing to the value type's default. The cell is then non-null and reads back as that
        ''' minimum date.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSPDate() As Date
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHst.RSPDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHst.RSPDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                ' Status is held as free text. The getter does no mapping to any set of allowed
                ' values, so tests against it are plain string comparisons chosen by the caller.
                Return CType(Me(Me.tableaaUTFRSPOrderHst.StatusColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHst.StatusColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHst.RemarksColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHst.RemarksColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' A cell left as DBNull and one set to Nothing behave differently here. The first
                ' throws InvalidCastException from CType, while the second reads back as
                ' Date.MinValue.
                Return CType(Me(Me.tableaaUTFRSPOrderHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHst.KeyInDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' The property accepts strings of any length. Only a limit configured on the
                ' column itself, if one exists, stops an over-long value, and it does so with an
                ' exception at assignment.
                Return CType(Me(Me.tableaaUTFRSPOrderHst.KeyInByColumn),String)
            End Get
            Set
                ' This is the last accessor of this row type. A new column added to the table
                ' needs a matching property that follows the same get-cast and set-through-indexer
                ' pattern.
                Me(Me.tableaaUTFRSPOrderHst.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FoUTFPositionTrnRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed table that owns this row, cached by the constructor so each property can reach its
        ''' column objects without casting Me.Table on every call. It is assigned only in the
        ''' constructor.
        ''' </summary>
        Private tableFoUTFPositionTrn As FoUTFPositionTrnDataTable
        
        ''' <summary>
        ''' Friend scope keeps construction inside the assembly. A DataRowBuilder can only be
        ''' produced by a DataTable when it creates a row, so rows of this type come from their
        ''' table rather than from callers directly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor must run first: it attaches the row to the table carried by the
            ' builder, and only afterwards does Me.Table return that table for the cast below.
            MyBase.New(rb)
            ' CType throws InvalidCastException if the builder's table is not a
            ' FoUTFPositionTrnDataTable, so this row type can only belong to that table type.
            Me.tableFoUTFPositionTrn = CType(Me.Table,FoUTFPositionTrnDataTable)
        End Sub
        
        ''' <summary>
        ''' Every accessor in this row type goes through tableFoUTFPositionTrn, so the constructor's
        ''' assignment must complete before any property is touched. The column objects it supplies
        ''' must belong to this row's table, or the indexer throws ArgumentException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFTrnID() As String
            Get
                ' As with the other row type, nothing guards against DBNull here, so a null
                ' identifier cell makes this getter throw InvalidCastException.
                Return CType(Me(Me.tableFoUTFPositionTrn.qUTFTrnIDColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.qUTFTrnIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFOrderID() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.qUTFOrderIDColumn),String)
            End Get
            Set
                ' The table's ColumnChanging event fires before the value is stored. A handler
                ' there can inspect or replace the proposed value, or stop the write by throwing.
                Me(Me.tableFoUTFPositionTrn.qUTFOrderIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.qTrnCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.qStockCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.qAgentCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCampaignCode() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.qCampaignCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.qCampaignCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qChargeCode() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.qChargeCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.qChargeCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                ' TradeDate, ValueDate, ExpSettleDate and SettleDate are independent Date columns.
                ' No accessor orders or checks them against each other, so a SettleDate earlier
                ' than the TradeDate is stored as given.
                Return CType(Me(Me.tableFoUTFPositionTrn.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.TradeDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.ValueDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpSettleDate() As Date
            Get
                ' Reading this date while its cell is still DBNull throws InvalidCastException, so
                ' code that may meet an empty value must check IsNull on ExpSettleDateColumn
                ' first.
                Return CType(Me(Me.tableFoUTFPositionTrn.ExpSettleDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.ExpSettleDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.SettleDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleMethod() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.SettleMethodColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.SettleMethodColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.qBankAccNoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.qCPCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReconKey() As String
            Get
                ' The setter does not check for duplicates. If the table declares a unique
                ' constraint on this column and constraints are enforced, assigning a value
                ' already used by another row throws ConstraintException.
                Return CType(Me(Me.tableFoUTFPositionTrn.ReconKeyColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.ReconKeyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderCurr() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.OrderCurrColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.OrderCurrColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderUnit() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.OrderUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.OrderUnitColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderProceed() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.OrderProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.OrderProceedColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderExRate() As Double
            Get
                ' This rate is typed Double while the amounts around it are Decimal. In VB an
                ' expression mixing Decimal and Double yields Double, so binary rounding can
                ' appear: 0.1 times 3 as Doubles gives 0.30000000000000004. Getting a Decimal back
                ' needs an explicit CDec, with any rounding chosen by the caller.
                Return CType(Me(Me.tableFoUTFPositionTrn.OrderExRateColumn),Double)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.OrderExRateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPrice() As Double
            Get
                ' TranPrice is also Double, so multiplying it by the Decimal TranUnit produces a
                ' Double result rather than a Decimal one.
                Return CType(Me(Me.tableFoUTFPositionTrn.TranPriceColumn),Double)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.TranPriceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranUnit() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.TranUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.TranUnitColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossProceed() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.GrossProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.GrossProceedColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranCost() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.TranCostColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.TranCostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gross, cost and net amounts are stored in separate columns. None of these properties
        ''' computes one from the others, so keeping them consistent falls to whatever code sets
        ''' them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetProceed() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.NetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.NetProceedColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetInvAmt() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.NetInvAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.NetInvAmtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRate() As Double
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.UpfrontRateColumn),Double)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.UpfrontRateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontCharge() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.UpfrontChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.UpfrontChargeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgUpFrAmt() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.CpgUpFrAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.CpgUpFrAmtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRebate() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.UpfrontRebateColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.UpfrontRebateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankCharges() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.BankChargesColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.BankChargesColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.GSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.GSTAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Double properties of this row are OrderExRate, TranPrice, UpfrontRate, BaseCommRate
        ''' and ExchgRateSF. All its other numeric properties are Decimal, which matters when they
        ''' are combined in arithmetic.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommRate() As Double
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.BaseCommRateColumn),Double)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.BaseCommRateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommAmt() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.BaseCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.BaseCommAmtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgCommAmt() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.CpgCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.CpgCommAmtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommAdj() As Decimal
            Get
                ' The setter applies no sign rule. A negative value such as -15.00 is stored as
                ' given unless a table constraint or a change handler rejects it.
                Return CType(Me(Me.tableFoUTFPositionTrn.CommAdjColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.CommAdjColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwitchFee() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.SwitchFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.SwitchFeeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransferFee() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.TransferFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.TransferFeeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.ExchgRateSFColumn),Double)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.ExchgRateSFColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCNetProceed() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.FCNetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.FCNetProceedColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ThirdPartyRefId() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.ThirdPartyRefIdColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.ThirdPartyRefIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPFTransactionCode() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.EPFTransactionCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.EPFTransactionCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReleaseControl() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.ReleaseControlColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.ReleaseControlColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FullRedemption() As Boolean
            Get
                ' Assigning Nothing to this Boolean property stores False. A DBNull cell throws on
                ' read, so a missing flag never silently reads as False through this getter.
                Return CType(Me(Me.tableFoUTFPositionTrn.FullRedemptionColumn),Boolean)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.FullRedemptionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.RemarksColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.RemarksColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Uploaded() As String
            Get
                ' Uploaded is a String column, not a Boolean. Its states are whatever text values
                ' the writers use, and this getter does no conversion to True or False.
                Return CType(Me(Me.tableFoUTFPositionTrn.UploadedColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.UploadedColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrDesc() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.ErrDescColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.ErrDescColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBreachID() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.qBreachIDColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.qBreachIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qApprovalID() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.qApprovalIDColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.qApprovalIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovedDate() As Date
            Get
                ' A cell that nothing has assigned may hold DBNull, and reading it then throws
                ' InvalidCastException. Callers must guard with IsNull on ApprovedDateColumn when
                ' the value may be absent.
                Return CType(Me(Me.tableFoUTFPositionTrn.ApprovedDateColumn),Date)
            End Get
            Set
                ' The setter stores the full DateTime, including any time part, and nothing
                ' truncates it to a date. Comparisons against date-only values must therefore
                ' allow for the time component.
                Me(Me.tableFoUTFPositionTrn.ApprovedDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
