' Wraps rows of several System.Data tables in row classes whose properties read and write cells
' through the owning typed table's column objects instead of through column names. Each row's
' constructor takes the DataRowBuilder that DataTable supplies, casts the row's Table to the
' matching table type and keeps it, and every property afterwards indexes through that kept
' reference. Getters convert the stored Object with CType, so a DBNull cell surfaces as an
' exception. Only some members guard this: those with Try blocks rethrow as StrongTypingException
' and are paired with IsXxxNull and SetXxxNull helpers, while the others throw the raw
' InvalidCastException.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits DataSet
    
    Partial Public Class BoAAAUPricingInputTrnSettleDateRow
        Inherits DataRow
        
        ''' <summary>
        ''' Reads and writes the KeyInDate cell of a settle-date row through the column object held
        ''' by that row's table reference, so no name lookup happens per access.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' CType unboxes the stored Date; a DBNull cell makes the conversion throw a bare
                ' InvalidCastException, because this getter has no Try block and no
                ' IsKeyInDateNull companion, so callers must only read it on rows where the cell
                ' was filled.
                Return CType(Me(Me.tableBoAAAUPricingInputTrnSettleDate.KeyInDateColumn),Date)
            End Get
            Set
                ' Assignment goes through the DataRow indexer, so DataColumn type conversion,
                ' ColumnChanging and ColumnChanged events, and Proposed-version handling during
                ' BeginEdit all apply before the value is kept.
                Me(Me.tableBoAAAUPricingInputTrnSettleDate.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String accessor for KeyInBy on the same row, using the same column-object indexing as
        ''' KeyInDate.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' CType of DBNull to String throws InvalidCastException rather than returning
                ' Nothing or an empty string, so an empty string stored here and a null cell
                ' behave differently on read.
                Return CType(Me(Me.tableBoAAAUPricingInputTrnSettleDate.KeyInByColumn),String)
            End Get
            Set
                ' Writing Nothing from Visual Basic passes a null reference to the indexer, which
                ' is not the same call as storing System.Convert.DBNull, so the two cases should
                ' not be treated as interchangeable.
                Me(Me.tableBoAAAUPricingInputTrnSettleDate.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BoAAAUPricingInputTrnPerfEqualRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed table reference kept once by the constructor. Every property below resolves its
        ''' cell as Me(column) through this field, so the row depends on the field being set before
        ''' any property is touched.
        ''' </summary>
        Private tableBoAAAUPricingInputTrnPerfEqual As BoAAAUPricingInputTrnPerfEqualDataTable
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base DataRow constructor must run first because it attaches the row to the
            ' builder's table; reading Me.Table before this call would give nothing to cast.
            MyBase.New(rb)
            ' The cast succeeds only when the builder belongs to
            ' BoAAAUPricingInputTrnPerfEqualDataTable; a row built for any other table type fails
            ' here with InvalidCastException instead of failing later on a property read.
            Me.tableBoAAAUPricingInputTrnPerfEqual = CType(Me.Table,BoAAAUPricingInputTrnPerfEqualDataTable)
        End Sub
        
        ''' <summary>
        ''' qValDate works like the other non-nullable accessors in this row: unbox on read, indexer
        ''' assignment on write, with no null test.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qValDate() As Date
            Get
                ' If qValDate holds DBNull the unboxing throws InvalidCastException; no Is or Set
                ' null helper exists for this column in this row.
                Return CType(Me(Me.tableBoAAAUPricingInputTrnPerfEqual.qValDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnPerfEqual.qValDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for qFundCode; reading a DBNull cell throws in the same way as the Date
        ''' getters.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnPerfEqual.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnPerfEqual.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Decimal accessors from here through ContRedeemUnit share one shape, differing only
        ''' in the column object they index.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsCreated() As Decimal
            Get
                ' For example, a cell holding 1500.25D comes back unchanged as 1500.25, while a
                ' cell holding DBNull throws InvalidCastException from this CType.
                Return CType(Me(Me.tableBoAAAUPricingInputTrnPerfEqual.UnitsCreatedColumn),Decimal)
            End Get
            Set
                ' A Decimal written here is boxed and passed to the indexer; DataColumn may
                ' convert or reject it according to the column's DataType before it is kept.
                Me(Me.tableBoAAAUPricingInputTrnPerfEqual.UnitsCreatedColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsReInvest() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnPerfEqual.UnitsReInvestColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnPerfEqual.UnitsReInvestColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsRedeem() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnPerfEqual.UnitsRedeemColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnPerfEqual.UnitsRedeemColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsBonus() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnPerfEqual.UnitsBonusColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnPerfEqual.UnitsBonusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean flag accessor; the row offers no three-state reading, so a DBNull flag cannot be
        ''' read as False and throws instead.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlagUnitBonus() As Boolean
            Get
                ' CType of a boxed Boolean just unboxes; with Option Strict Off, the same
                ' conversion would also accept a stored string such as "True", but DBNull still
                ' fails.
                Return CType(Me(Me.tableBoAAAUPricingInputTrnPerfEqual.FlagUnitBonusColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnPerfEqual.FlagUnitBonusColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlagUnitOnly() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnPerfEqual.FlagUnitOnlyColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnPerfEqual.FlagUnitOnlyColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlagRedeemUnitOnly() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnPerfEqual.FlagRedeemUnitOnlyColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnPerfEqual.FlagRedeemUnitOnlyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Dollar accessors follow the Units accessors exactly, reading and writing Decimal
        ''' cells through the cached table reference.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarCreated() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnPerfEqual.DollarCreatedColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnPerfEqual.DollarCreatedColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarReinvest() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnPerfEqual.DollarReinvestColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnPerfEqual.DollarReinvestColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarRedeem() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnPerfEqual.DollarRedeemColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnPerfEqual.DollarRedeemColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarBonus() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnPerfEqual.DollarBonusColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnPerfEqual.DollarBonusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SettleDate is a Date cell of this row, read and written independently of the separate
        ''' settle-date row class that appears first in this file.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnPerfEqual.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnPerfEqual.SettleDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EqualCreditAmt and EqualCreditUnit are plain Decimal accessors; nothing here keeps the
        ''' two values consistent with each other or with any other column.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EqualCreditAmt() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnPerfEqual.EqualCreditAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnPerfEqual.EqualCreditAmtColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EqualCreditUnit() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnPerfEqual.EqualCreditUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnPerfEqual.EqualCreditUnitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ContRedeemAmt and ContRedeemUnit follow the same Decimal pattern, including the bare
        ''' InvalidCastException on a DBNull cell.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContRedeemAmt() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnPerfEqual.ContRedeemAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnPerfEqual.ContRedeemAmtColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContRedeemUnit() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnPerfEqual.ContRedeemUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnPerfEqual.ContRedeemUnitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shares the name KeyInDate with the settle-date row, but indexes this row's own table
        ''' column, so the two properties never touch the same cell.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnPerfEqual.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnPerfEqual.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInBy here likewise reads this table's column only; changing one row class's column
        ''' does not affect the other class.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnPerfEqual.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnPerfEqual.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _SettingRow
        Inherits DataRow
        
        ''' <summary>
        ''' Cached _SettingDataTable reference, set by the constructor and used by every setting
        ''' accessor to locate its column.
        ''' </summary>
        Private table_Setting As _SettingDataTable
        
        ''' <summary>
        ''' Builder-based constructor with the same base-first ordering as the other row classes.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Fails with InvalidCastException if the row's table is not a _SettingDataTable, so
            ' setting rows can exist only inside that table type.
            Me.table_Setting = CType(Me.Table,_SettingDataTable)
        End Sub
        
        ''' <summary>
        ''' String accessors for the S_ columns; none has a null guard, so each one requires a
        ''' non-DBNull cell before it can be read.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_Name() As String
            Get
                Return CType(Me(Me.table_Setting.S_NameColumn),String)
            End Get
            Set
                Me(Me.table_Setting.S_NameColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_Type() As String
            Get
                Return CType(Me(Me.table_Setting.S_TypeColumn),String)
            End Get
            Set
                Me(Me.table_Setting.S_TypeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_Title() As String
            Get
                Return CType(Me(Me.table_Setting.S_TitleColumn),String)
            End Get
            Set
                Me(Me.table_Setting.S_TitleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer accessor; CType unboxes a stored Int32, and a DBNull cell throws
        ''' InvalidCastException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_SC_ID() As Integer
            Get
                Return CType(Me(Me.table_Setting.S_SC_IDColumn),Integer)
            End Get
            Set
                Me(Me.table_Setting.S_SC_IDColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_ST_ID() As Integer
            Get
                Return CType(Me(Me.table_Setting.S_ST_IDColumn),Integer)
            End Get
            Set
                Me(Me.table_Setting.S_ST_IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' S_PlaceOrder is stored as an Integer only; this row does not sort, renumber or check
        ''' ordering among setting rows.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_PlaceOrder() As Integer
            Get
                Return CType(Me(Me.table_Setting.S_PlaceOrderColumn),Integer)
            End Get
            Set
                Me(Me.table_Setting.S_PlaceOrderColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' S_PutLineAfter is a plain Integer cell with the same read and write path as
        ''' S_PlaceOrder.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_PutLineAfter() As Integer
            Get
                Return CType(Me(Me.table_Setting.S_PutLineAfterColumn),Integer)
            End Get
            Set
                Me(Me.table_Setting.S_PutLineAfterColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_CaptionLine() As String
            Get
                Return CType(Me(Me.table_Setting.S_CaptionLineColumn),String)
            End Get
            Set
                Me(Me.table_Setting.S_CaptionLineColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' S_Value is held as a String whatever S_Type says; any conversion to another type is left
        ''' to callers, since this row does none.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_Value() As String
            Get
                Return CType(Me(Me.table_Setting.S_ValueColumn),String)
            End Get
            Set
                Me(Me.table_Setting.S_ValueColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaDORDAVIOFundCalsavoRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed table reference for this row, kept by the constructor and used by each accessor
        ''' below.
        ''' </summary>
        Private tableaaDORDAVIOFundCalsavo As aaDORDAVIOFundCalsavoDataTable
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Casts the row's Table to aaDORDAVIOFundCalsavoDataTable; a mismatched table type
            ' fails here.
            Me.tableaaDORDAVIOFundCalsavo = CType(Me.Table,aaDORDAVIOFundCalsavoDataTable)
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.qFundCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.FundNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.FundNameColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundDesc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.FundDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.FundDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short accessor; CType unboxes an Int16. A DBNull cell, or a stored value that cannot
        ''' convert to Short, throws InvalidCastException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UTFlag() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.UTFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.UTFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ForeignFlag uses the same Short read and write path as UTFlag.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ForeignFlag() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.ForeignFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.ForeignFlagColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.FundCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.FundCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FundPrefixMap is read and written as a single String; this row does not parse or split
        ''' it.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundPrefixMap() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.FundPrefixMapColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.FundPrefixMapColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spAutoCreateMaturedFundOPOrderRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed table reference used by Msg and its null helpers.
        ''' </summary>
        Private tablespAutoCreateMaturedFundOPOrder As spAutoCreateMaturedFundOPOrderDataTable
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Binds the row to spAutoCreateMaturedFundOPOrderDataTable; rows of any other table
            ' type are rejected by this cast.
            Me.tablespAutoCreateMaturedFundOPOrder = CType(Me.Table,spAutoCreateMaturedFundOPOrderDataTable)
        End Sub
        
        ''' <summary>
        ''' Msg is the only column of this row, and the only one exposed with null handling.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Msg() As String
            Get
                ' The Try exists so that reading a DBNull cell yields a StrongTypingException
                ' naming the column and table instead of a generic cast error.
                Try 
                    Return CType(Me(Me.tablespAutoCreateMaturedFundOPOrder.MsgColumn),String)
                Catch e As InvalidCastException
                    ' Any InvalidCastException from the conversion is rethrown with the original
                    ' kept as the inner exception; other exception types are not caught and pass
                    ' straight through.
                    Throw New StrongTypingException("The value for column 'Msg' in table 'spAutoCreateMaturedFundOPOrder' is DBNull.", e)
                End Try
            End Get
            Set
                ' The write path has no Try; storing DBNull goes through SetMsgNull rather than
                ' this setter.
                Me(Me.tablespAutoCreateMaturedFundOPOrder.MsgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Callers should test this before reading Msg, since the getter throws on a null cell.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMsgNull() As Boolean
            ' DataRow.IsNull checks the current row version of the column, so a pending edit
            ' inside BeginEdit is what gets tested.
            Return Me.IsNull(Me.tablespAutoCreateMaturedFundOPOrder.MsgColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMsgNull()
            ' Stores System.Convert.DBNull, the same DBNull.Value the getter fails on, so
            ' IsMsgNull returns True afterwards.
            Me(Me.tablespAutoCreateMaturedFundOPOrder.MsgColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spUTFExecuteModuleRow
        Inherits DataRow
        
        ''' <summary>
        ''' Builder constructor for spUTFExecuteModuleRow; the table reference it sets is used by
        ''' every accessor and null helper of this row.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' A row attached to any table other than spUTFExecuteModuleDataTable fails with
            ' InvalidCastException at this point.
            Me.tablespUTFExecuteModule = CType(Me.Table,spUTFExecuteModuleDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the other columns of this row, qUTFTrnID has no Try block, so a DBNull cell
        ''' throws a plain InvalidCastException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFTrnID() As String
            Get
                Return CType(Me(Me.tablespUTFExecuteModule.qUTFTrnIDColumn),String)
            End Get
            Set
                Me(Me.tablespUTFExecuteModule.qUTFTrnIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qUploadID and the members after it use the guarded pattern: InvalidCastException on read
        ''' becomes StrongTypingException, with matching Is and Set null helpers below.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUploadID() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFExecuteModule.qUploadIDColumn),String)
                Catch e As InvalidCastException
                    ' The message names both the column and the table, so the failing cell can be
                    ' found from the exception text alone.
                    Throw New StrongTypingException("The value for column 'qUploadID' in table 'spUTFExecuteModule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFExecuteModule.qUploadIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Msg here is guarded the same way as Msg on spAutoCreateMaturedFundOPOrderRow, but
        ''' through this table's own column.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Msg() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFExecuteModule.MsgColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Msg' in table 'spUTFExecuteModule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFExecuteModule.MsgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ErrMsg is guarded on read; IsErrMsgNull below is the check to run before calling this
        ''' getter.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrMsg() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFExecuteModule.ErrMsgColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ErrMsg' in table 'spUTFExecuteModule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFExecuteModule.ErrMsgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer PassFlag with the DBNull guard; on a null cell the getter throws instead of
        ''' returning 0.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PassFlag() As Integer
            Get
                Try 
                    ' CType unboxes the stored Int32; a DBNull cell lands in the Catch below.
                    Return CType(Me(Me.tablespUTFExecuteModule.PassFlagColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PassFlag' in table 'spUTFExecuteModule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFExecuteModule.PassFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qMasterID and qEventID follow the same guarded String pattern as qUploadID.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFExecuteModule.qMasterIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qMasterID' in table 'spUTFExecuteModule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFExecuteModule.qMasterIDColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventID() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFExecuteModule.qEventIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qEventID' in table 'spUTFExecuteModule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFExecuteModule.qEventIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when qUploadID holds DBNull; a True result means the getter will throw
        ''' StrongTypingException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqUploadIDNull() As Boolean
            Return Me.IsNull(Me.tablespUTFExecuteModule.qUploadIDColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqUploadIDNull()
            ' Writing System.Convert.DBNull through the indexer marks the cell null and raises the
            ' same column events as any other assignment.
            Me(Me.tablespUTFExecuteModule.qUploadIDColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMsgNull() As Boolean
            ' Null test for Msg through this row's own column, independent of the other row
            ' class's Msg.
            Return Me.IsNull(Me.tablespUTFExecuteModule.MsgColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMsgNull()
            ' After this call, IsMsgNull returns True and reading Msg throws
            ' StrongTypingException.
            Me(Me.tablespUTFExecuteModule.MsgColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsErrMsgNull() As Boolean
            ' IsNull on ErrMsgColumn reports whether the ErrMsg getter would throw on this row.
            Return Me.IsNull(Me.tablespUTFExecuteModule.ErrMsgColumn)
        End Function
        
    End Class
    
End Class
End Namespace
