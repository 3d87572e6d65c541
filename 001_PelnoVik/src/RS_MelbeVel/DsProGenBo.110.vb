' Gives typed read and write access to the cells of one row of the
' pvLorvoVexPositionTrnGetTrnMstExt table inside the DsProGenBo data set. Every property follows
' one path. The getter indexes the row with a DataColumn object taken from the row's table
' reference, then converts the boxed cell with CType to the declared type. The setter writes the
' value back through the same DataRow indexer, so change tracking, column events and edit versions
' are handled by DataRow itself. The CType conversion does not accept DBNull, so reading any
' property over a null cell throws InvalidCastException instead of returning 0, an empty string or
' a default date.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionTrnGetTrnMstExtRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over these accessors while Just My Code
            ''' is on. A failing conversion therefore surfaces at the caller's line, and breaking on
            ''' InvalidCastException is the way to stop inside. SettFlag is held as a 16-bit Short.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettFlag() As Short
                Get
                    ' Indexing by the DataColumn object rather than by name skips a name lookup. A
                    ' column that belongs to a different table makes the indexer throw
                    ' ArgumentException. CType then unboxes the cell: a stored Int16 of 1 comes
                    ' back as 1.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettFlagColumn),Short)
                End Get
                Set
                    ' The boxed Short goes to the DataRow indexer, which raises ColumnChanging and
                    ' ColumnChanged on the table. For an Unchanged row, the write moves RowState
                    ' to Modified and keeps the old cell as the Original version, which
                    ' RejectChanges restores.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ReversalFlag has the same Short type as SettFlag. With Option Strict Off, a test
            ''' written as If row.ReversalFlag Then treats any non-zero value as True, so 1 and -1
            ''' both pass and only 0 fails.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ReversalFlag() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ReversalFlagColumn),Short)
                End Get
                Set
                    ' Between BeginEdit and EndEdit this write lands in the Proposed version only.
                    ' The getter reads the Default version, so it already sees the new value. The
                    ' Current version changes on EndEdit, and CancelEdit discards the write.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ReversalFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TrialBalanceRef is a String column read through the same indexer, and a stored
            ''' String comes back unchanged. Because DBNull also throws here, callers that must
            ''' tolerate missing text should check IsNull on the row for this column before reading.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrialBalanceRef() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TrialBalanceRefColumn),String)
                End Get
                Set
                    ' If the underlying column has a MaxLength, assigning a longer string makes
                    ' the indexer throw ArgumentException, for example 12 characters into a column
                    ' limited to 10.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TrialBalanceRefColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qMasterID is kept as text, so ordering and equality follow string rules rather than
            ''' numeric ones: in an ordinal comparison "10" sorts before "9".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qEvtDeclareID is another String cell on the same read and write path as qMasterID.
            ''' Neither accessor trims, pads or validates the text it passes through.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEvtDeclareID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qEvtDeclareIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qEvtDeclareIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PurchaseDate returns a full DateTime that includes the time of day. Equality with
            ''' another Date compares ticks, so the same day at 09:00 and at 17:00 are unequal
            ''' unless both sides are reduced with .Date first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CapProcDate follows the same DateTime rules as PurchaseDate. Subtracting one Date
            ''' property from another yields a TimeSpan whose Days property counts whole days only,
            ''' so a gap of 1.5 days reports 1.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CapProcDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CapProcDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CapProcDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ProcessDate is another DateTime column. Reading it, or any other property here, on a
            ''' row already marked Deleted throws DeletedRowInaccessibleException, because a deleted
            ''' row has no Default version to return.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ProcessDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ProcessDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ProcessDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CrossTrade is stored as Short. Adding it to an Integer such as CshRollOverFlag
            ''' widens the sum to Integer, so assigning that sum back to a Short property narrows it
            ''' again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CrossTrade() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CrossTradeColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CrossTradeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ContraTrade has the same Short type and accessor shape as CrossTrade; only the
            ''' column object passed to the indexer differs, so the two cells never affect each
            ''' other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContraTrade() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ContraTradeColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ContraTradeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' LCD and the NCD property below are both Date columns, read and written
            ''' independently. Nothing in these accessors keeps the two values in any order relative
            ''' to each other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.LCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.LCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' NCD, like LCD, has no range check in its accessors, so Date.MinValue or
            ''' Date.MaxValue passes through unchanged in either direction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.NCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.NCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ParcelID is text of the same kind as SellParcelID further down. They are separate
            ''' cells, and neither accessor reads or updates the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CshRollOverFlag is an Integer, not a Short like SettFlag. Code that moves values
            ''' between these flags converts between 32-bit and 16-bit types, and a value above
            ''' 32767 cannot fit a Short property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshRollOverFlag() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CshRollOverFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CshRollOverFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ShortSellStatus is also Int32. The getter's CType would turn a stored numeric string
            ''' such as "2" into 2, but a non-numeric string makes it throw InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ShortSellStatus() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ShortSellStatusColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ShortSellStatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' For qInvType, an empty string and DBNull behave differently: "" reads back as "",
            ''' whereas a DBNull cell throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qInvType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qInvTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qInvTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BCC is a String column handled exactly like qInvType, with no conversion beyond
            ''' CType on the way out.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BCC() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BCCColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BCCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DealerKeyInDate and DealerKeyInBy pair a DateTime with a String, as KeyInDate and
            ''' KeyInBy do further down. Each property is written on its own, so setting one never
            ''' fills in its partner.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DealerKeyInDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DealerKeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DealerKeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DealerKeyInBy() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DealerKeyInByColumn),String)
                End Get
                Set
                    ' Each assignment is a separate column change. Writing DealerKeyInDate and
                    ' then DealerKeyInBy fires ColumnChanged twice. Calling BeginEdit before and
                    ' EndEdit after keeps both in the Proposed version until they are committed
                    ' together.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DealerKeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInDate is a DateTime read through CType like the other Date properties, with the
            ''' time of day preserved.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInBy is a String whose setter fires its own column events, independent of
            ''' KeyInDate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FixedRate is a Double, so it holds binary fractions: 0.1 + 0.2 gives
            ''' 0.30000000000000004. Equality tests on Double properties need a tolerance rather
            ''' than =.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FixedRate() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FixedRateColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FixedRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FloatRate is a Double like FixedRate. The getter's CType also accepts a stored
            ''' Single or Decimal cell and widens it to Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FloatRate() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FloatRateColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FloatRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FloatIndex is a plain String cell with the standard accessor pair.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FloatIndex() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FloatIndexColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FloatIndexColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Frequency is an Integer. In VB, / on two Integers yields a Double (12 / 5 = 2.4),
            ''' while \ truncates (12 \ 5 = 2). This matters whenever this value is used as a
            ''' divisor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Frequency() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FrequencyColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FrequencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DayCountBasis is an Integer. The accessor accepts any Int32, and nothing here
            ''' restricts it to a fixed set of values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DayCountBasis() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DayCountBasisColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DayCountBasisColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SecondCurrency is stored and returned as text without case or length changes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SecondCurrency() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecondCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecondCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValCode is a String cell on the same indexer path as the other text columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ValCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ValCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MstWSPrice is a Double. Mixing it with a Decimal property such as ExFaceValue in VB
            ''' arithmetic produces a Double: Decimal 100 times Double 0.5 gives Double 50.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MstWSPrice() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.MstWSPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.MstWSPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SecFixedRate is a Double held in its own cell. Changing FixedRate does not touch it,
            ''' and the reverse holds too.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SecFixedRate() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecFixedRateColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecFixedRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SecFloatIndex is text, separate from FloatIndex, with an identical accessor shape.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SecFloatIndex() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecFloatIndexColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecFloatIndexColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DerType is a String column, passed through unchanged in both directions.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DerType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DerTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DerTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SecondPrincipal is a Decimal, so it keeps exact base-10 digits: 0.1D + 0.2D equals
            ''' 0.3D exactly, unlike the Double rate properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SecondPrincipal() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecondPrincipalColumn),Decimal)
                End Get
                Set
                    ' Under Option Strict Off, a Double can be assigned here and is converted
                    ' implicitly with CDec before the setter runs. NaN or Infinity throws
                    ' OverflowException, so the cell is never written.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecondPrincipalColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnderlyingAsset is a String cell with the standard accessor pair.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnderlyingAsset() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UnderlyingAssetColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UnderlyingAssetColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' fPriceMultiple is a Double. Multiplying a Decimal such as BaseMasterUnits by it, for
            ''' example 1000D times 2.5, gives Double 2500, and assigning that to a Decimal property
            ''' narrows it back implicitly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fPriceMultiple() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.fPriceMultipleColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.fPriceMultipleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SellYTM is a Double and carries the same binary-fraction rounding as the other
            ''' Double columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SellYTM() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SellYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SellYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AmortYTM is a Double in its own cell. Nothing here keeps it consistent with SellYTM.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortYTM() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AmortYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AmortYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BaseMasterUnits is a Decimal with 28 to 29 significant digits. Arithmetic that
            ''' exceeds Decimal.MaxValue throws OverflowException rather than silently losing
            ''' precision.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseMasterUnits() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BaseMasterUnitsColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BaseMasterUnitsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExFaceValue is a Decimal read and written like BaseMasterUnits.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ExFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ExFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SettMode is a String column handled like the other text cells.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettMode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettModeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettModeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SCTranNetProceed is a Decimal. Its value is stored as given, and no accessor derives
            ''' it from other cells.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCTranNetProceed() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCTranNetProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCTranNetProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SCNetInvAmt is a Decimal independent of SCTranNetProceed. Writing one leaves the
            ''' other untouched.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCNetInvAmt() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCNetInvAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCNetInvAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SellParcelID is text in its own column, unrelated in this code to ParcelID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SellParcelID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SellParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SellParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CshTrnAccruedValuation is typed Integer, so reading it yields whole numbers only,
            ''' and a caller holding a fractional value must convert before assigning.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshTrnAccruedValuation() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CshTrnAccruedValuationColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CshTrnAccruedValuationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ParcelAveFlag is a String. Under Option Strict Off, comparing it with a number
            ''' converts the text to Double: "1" = 1 is True, but "Y" = 1 throws
            ''' InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelAveFlag() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ParcelAveFlagColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ParcelAveFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ZeroRatePriceOK is also a String, so the same text-versus-number comparison rule
            ''' applies as for ParcelAveFlag.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ZeroRatePriceOK() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ZeroRatePriceOKColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ZeroRatePriceOKColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValMethod is a plain String cell on the shared indexer path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValMethod() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ValMethodColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ValMethodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RecalcTran is a Short like SettFlag, with the same non-zero-is-True behavior when
            ''' tested directly in an If.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RecalcTran() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.RecalcTranColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.RecalcTranColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UPFrCharRate is held as a Double, while the amount below is a Decimal. The product
            ''' of the two in VB is a Double and must be narrowed to fit UPFrCharAmt.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UPFrCharRate() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UPFrCharRateColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UPFrCharRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UPFrCharAmt is a Decimal, stored as given; no accessor derives it from the rate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UPFrCharAmt() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UPFrCharAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UPFrCharAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CpgUpFrAmt is a separate Decimal cell with the same exact-decimal behavior.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CpgUpFrAmt() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CpgUpFrAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CpgUpFrAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BaseCommRate repeats the rate-as-Double pattern used by UPFrCharRate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseCommRate() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BaseCommRateColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BaseCommRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BaseCommAmt is a Decimal, independent of BaseCommRate in this code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseCommAmt() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BaseCommAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BaseCommAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CpgCommAmt is a Decimal and, like the other amounts here, is only read and written,
            ''' never computed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CpgCommAmt() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CpgCommAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CpgCommAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ServiceFee is a Decimal. A DBNull cell throws on read rather than returning zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ServiceFee() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ServiceFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ServiceFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ReleaseControl is a String column handled like the other text cells.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ReleaseControl() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ReleaseControlColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ReleaseControlColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' HWM is a Double with the standard accessor pair, subject to the same tolerance needs
            ''' as the other Double columns when compared.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HWM() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.HWMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.HWMColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
