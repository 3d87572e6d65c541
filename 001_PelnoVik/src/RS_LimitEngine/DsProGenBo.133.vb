' Gives strongly typed read and write access to the columns of one row in a DataSet table, one
' property per column. Each getter indexes the row with the DataColumn object taken from the row's
' table reference and converts the boxed cell with CType. Each setter writes back through the same
' indexer, so DataRow's row versions, column events and constraint checks apply to every write. No
' accessor checks for DBNull, so reading a null cell throws InvalidCastException from the
' conversion instead of returning a default. The properties share no state beyond the row itself
' and can be called in any order; Option Strict Off lets callers pass wider numeric types,
' narrowed implicitly at the call site.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Data
Imports PelnoVik.RS_LimitEngine

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionTrnGetTrnMstExtRow
            Inherits DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this accessor when Just My Code is
            ''' on, so a failed cast is reported at the calling line rather than inside the
            ''' property.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettFlag() As Short
                Get
                    ' The indexer takes the DataColumn object itself, so no lookup by column name
                    ' happens. A column from another table would make it throw ArgumentException.
                    ' A DBNull cell makes CType throw InvalidCastException rather than yield 0.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettFlagColumn),Short)
                End Get
                Set
                    ' When not inside BeginEdit, a write through the indexer raises the table's
                    ' ColumnChanging and ColumnChanged events and turns an Unchanged row into
                    ' Modified. Added and Detached rows keep their state.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The property is Short, so only values from -32768 to 32767 can pass through it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ReversalFlag() As Short
                Get
                    ' CType on an Object uses VB's runtime conversion. If the cell held a wider
                    ' number, for example 70000, the conversion would throw OverflowException
                    ' instead of truncating.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ReversalFlagColumn),Short)
                End Get
                Set
                    ' The value arrives already typed as Short, so the setter itself cannot
                    ' overflow. Under Option Strict Off, a caller passing the Integer 40000 fails
                    ' with OverflowException at the call site, before the setter runs.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ReversalFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text column exposed as String; an empty string and a null cell are different states
            ''' here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrialBalanceRef() As String
                Get
                    ' Converting DBNull to String with CType throws InvalidCastException; it does
                    ' not return Nothing or an empty string, so code reading a possibly null cell
                    ' must test for null before calling this getter.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TrialBalanceRefColumn),String)
                End Get
                Set
                    ' If the column has a MaxLength, a longer string makes this write throw
                    ' ArgumentException and the old value stays in place.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TrialBalanceRefColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    ' The getter returns the string held in the row; strings are immutable, so the
                    ' caller cannot change the cell through the returned value.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qMasterIDColumn),String)
                End Get
                Set
                    ' If this column is part of a unique constraint or primary key and
                    ' EnforceConstraints is on, writing a value already present in another row
                    ' throws ConstraintException.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qMasterIDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEvtDeclareID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qEvtDeclareIDColumn),String)
                End Get
                Set
                    ' Any constraint or relation defined on this column is checked on this write,
                    ' so the assignment can fail even though the property adds no checks of its
                    ' own.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qEvtDeclareIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date is System.DateTime, a value type, so this property can never hand back Nothing
            ''' for a missing value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    ' CType to Date accepts a boxed DateTime directly. A DBNull cell throws
                    ' InvalidCastException rather than returning Date.MinValue.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.PurchaseDateColumn),Date)
                End Get
                Set
                    ' Assigning Nothing to a Date in VB yields Date.MinValue. That value is stored
                    ' here as a real date, not as DBNull.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.PurchaseDateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CapProcDate() As Date
                Get
                    ' The getter returns a copy of the DateTime; changing the copy does not touch
                    ' the row, so updates must go through the setter.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CapProcDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CapProcDateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ProcessDate() As Date
                Get
                    ' The indexer reads the default row version. Inside BeginEdit this is the
                    ' proposed value just written, not the one last accepted.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ProcessDateColumn),Date)
                End Get
                Set
                    ' Inside BeginEdit this write is only proposed until EndEdit; CancelEdit
                    ' discards it and restores the earlier value.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ProcessDateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CrossTrade() As Short
                Get
                    ' On a row in Deleted state the indexer has no current version to read, so
                    ' this getter throws DeletedRowInaccessibleException.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CrossTradeColumn),Short)
                End Get
                Set
                    ' Writing to a Deleted row also throws DeletedRowInaccessibleException; the
                    ' row must be restored, for example by RejectChanges, before it can be
                    ' changed.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CrossTradeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' No range or sign check is made; any Short value reaches the row, and only the
            ''' column's own constraints can reject it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContraTrade() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ContraTradeColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ContraTradeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.LCDColumn),Date)
                End Get
                Set
                    ' If the column is marked ReadOnly, this write throws ReadOnlyException once
                    ' the row belongs to a table.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.LCDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.NCDColumn),Date)
                End Get
                Set
                    ' A ColumnChanging handler can replace the proposed value, so reading NCD
                    ' right after setting it may return a different date than the one passed in.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.NCDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ParcelIDColumn),String)
                End Get
                Set
                    ' If a ColumnChanging handler throws, the write is abandoned and ParcelID
                    ' keeps its previous value.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ParcelIDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshRollOverFlag() As Integer
                Get
                    ' If the cell held a fractional number, VB's conversion to Integer rounds half
                    ' to even: 2.5 becomes 2 and 3.5 becomes 4.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CshRollOverFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CshRollOverFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An Integer holds -2147483648 to 2147483647. Under Option Strict Off a caller passing
            ''' the Double 1.5 gets 2 stored, because the narrowing happens at the call site.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ShortSellStatus() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ShortSellStatusColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ShortSellStatusColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qInvType() As String
                Get
                    ' The stored text is returned as is, with no trimming or case change, so "A "
                    ' and "A" are distinct values to code comparing the result.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qInvTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qInvTypeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BCC() As String
                Get
                    ' The table's CaseSensitive setting affects constraint checks and Select
                    ' comparisons on this column, not what this getter returns.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BCCColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BCCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DealerKeyInDate() As Date
                Get
                    ' Date carries both date and time of day, and the time portion is kept exactly
                    ' as stored.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DealerKeyInDateColumn),Date)
                End Get
                Set
                    ' The setter stores whatever time portion and Kind the caller supplies;
                    ' nothing here truncates to the day.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DealerKeyInDateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DealerKeyInBy() As String
                Get
                    ' Plain text read; a null cell throws InvalidCastException, as in the other
                    ' String properties.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DealerKeyInByColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DealerKeyInByColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' Same Date conversion as DealerKeyInDate; a DBNull cell throws
                    ' InvalidCastException.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.KeyInDateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.KeyInByColumn),String)
                End Get
                Set
                    ' Written text is stored as given; no length or format rule is applied by this
                    ' property.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double is binary floating point, so decimal fractions are approximate: 0.1 + 0.2
            ''' stored here reads back as 0.30000000000000004, and equality tests on rates need a
            ''' tolerance.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FixedRate() As Double
                Get
                    ' If the cell held a Decimal, converting it to Double keeps only about 15 to
                    ' 17 significant digits.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FixedRateColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FixedRateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FloatRate() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FloatRateColumn),Double)
                End Get
                Set
                    ' The setter accepts NaN and infinities because nothing here checks them; NaN
                    ' compares unequal even to itself.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FloatRateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FloatIndex() As String
                Get
                    ' A null cell throws InvalidCastException rather than giving an empty index
                    ' name.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FloatIndexColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FloatIndexColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Frequency() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FrequencyColumn),Integer)
                End Get
                Set
                    ' Zero and negative values are accepted; no range is enforced by this setter.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FrequencyColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DayCountBasis() As Integer
                Get
                    ' Same Integer conversion as Frequency; a fractional stored value would be
                    ' rounded half to even.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DayCountBasisColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DayCountBasisColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SecondCurrency() As String
                Get
                    ' Returned exactly as stored; this property does no validation of the currency
                    ' text.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecondCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecondCurrencyColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValCode() As String
                Get
                    ' Same String conversion rules as the other text columns of this row.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ValCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ValCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MstWSPrice() As Double
                Get
                    ' Same Double precision limits as FixedRate apply to this price.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.MstWSPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.MstWSPriceColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SecFixedRate() As Double
                Get
                    ' Same floating point behaviour as FixedRate; rounding happens when values are
                    ' computed, not here.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecFixedRateColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecFixedRateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SecFloatIndex() As String
                Get
                    ' Text read with the same DBNull behaviour as FloatIndex.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecFloatIndexColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecFloatIndexColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DerType() As String
                Get
                    ' Stored text is returned as is; callers comparing it to codes must match case
                    ' and spacing exactly.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DerTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DerTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps 28 to 29 significant digits in base ten, so 0.1 + 0.2 stored here
            ''' reads back as exactly 0.3, unlike the Double columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SecondPrincipal() As Decimal
                Get
                    ' If the cell held a Double above about 7.9E+28, the conversion to Decimal
                    ' would throw OverflowException.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecondPrincipalColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecondPrincipalColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnderlyingAsset() As String
                Get
                    ' A null cell throws InvalidCastException from CType, as with every String
                    ' property here.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UnderlyingAssetColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UnderlyingAssetColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fPriceMultiple() As Double
                Get
                    ' Stored and returned as Double; no rounding is applied by the accessor.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.fPriceMultipleColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.fPriceMultipleColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SellYTM() As Double
                Get
                    ' Read with the same floating point limits as the other Double columns.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SellYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SellYTMColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortYTM() As Double
                Get
                    ' Independent of SellYTM; neither property reads or updates the other.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AmortYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AmortYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps its scale, so 100.00 and 100 compare equal but format differently when
            ''' turned into text.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseMasterUnits() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BaseMasterUnitsColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BaseMasterUnitsColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExFaceValue() As Decimal
                Get
                    ' Same Decimal conversion as BaseMasterUnits; DBNull throws
                    ' InvalidCastException.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ExFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ExFaceValueColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettMode() As String
                Get
                    ' Any string is accepted; this property does not limit SettMode to a set of
                    ' codes.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettModeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettModeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCTranNetProceed() As Decimal
                Get
                    ' Stored exactly as passed; no amount is derived from other columns here.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCTranNetProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCTranNetProceedColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCNetInvAmt() As Decimal
                Get
                    ' Read and written independently of SCTranNetProceed; keeping the two
                    ' consistent is up to the caller.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCNetInvAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCNetInvAmtColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SellParcelID() As String
                Get
                    ' Separate column from ParcelID; setting one does not change the other.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SellParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SellParcelIDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshTrnAccruedValuation() As Integer
                Get
                    ' Integer column; non-integral stored values would be rounded half to even by
                    ' the conversion.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CshTrnAccruedValuationColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CshTrnAccruedValuationColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelAveFlag() As String
                Get
                    ' The flag is text, so any string is accepted, not only a fixed set of
                    ' letters.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ParcelAveFlagColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ParcelAveFlagColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ZeroRatePriceOK() As String
                Get
                    ' Also a text flag; an empty string is stored as a real value, distinct from a
                    ' null cell.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ZeroRatePriceOKColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ZeroRatePriceOKColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValMethod() As String
                Get
                    ' Plain text read with no mapping or validation.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ValMethodColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ValMethodColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RecalcTran() As Short
                Get
                    ' Short flag; if the cell held a wider number, out-of-range values throw
                    ' OverflowException as in ReversalFlag.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.RecalcTranColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.RecalcTranColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UPFrCharRate() As Double
                Get
                    ' Rate and amount are separate columns; setting UPFrCharRate does not
                    ' recompute UPFrCharAmt here.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UPFrCharRateColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UPFrCharRateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UPFrCharAmt() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UPFrCharAmtColumn),Decimal)
                End Get
                Set
                    ' The amount is stored exactly as given, with no rounding to a currency scale.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UPFrCharAmtColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CpgUpFrAmt() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CpgUpFrAmtColumn),Decimal)
                End Get
                Set
                    ' Independent of UPFrCharAmt; neither setter updates the other.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CpgUpFrAmtColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseCommRate() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BaseCommRateColumn),Double)
                End Get
                Set
                    ' Like the up-front rate, setting this rate leaves BaseCommAmt untouched.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BaseCommRateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseCommAmt() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BaseCommAmtColumn),Decimal)
                End Get
                Set
                    ' Decimal amount stored as passed, keeping whatever scale the caller used.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BaseCommAmtColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CpgCommAmt() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CpgCommAmtColumn),Decimal)
                End Get
                Set
                    ' Separate from BaseCommAmt; the accessor computes nothing between them.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CpgCommAmtColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ServiceFee() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ServiceFeeColumn),Decimal)
                End Get
                Set
                    ' Same Decimal rules as the other amounts; DBNull throws InvalidCastException
                    ' on read.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ServiceFeeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ReleaseControl() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ReleaseControlColumn),String)
                End Get
                Set
                    ' Text stored as given; ReleaseControl has no allowed-value check here.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ReleaseControlColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HWM() As Double
                Get
                    ' Double read with the same precision limits as the rate columns.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.HWMColumn),Double)
                End Get
                Set
                    ' DataTable is safe only for concurrent reads, so writes from several threads
                    ' to rows of the same table need outside locking.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.HWMColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
