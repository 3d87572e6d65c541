Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The constructor is Friend and needs a DataRowBuilder, so rows come from their owning
            ''' table and not from callers. With Just My Code on, DebuggerNonUserCode makes the
            ''' debugger step over these members, so an exception thrown in any accessor here
            ''' appears at the calling line.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor takes the owning table from the builder. Me.Table has a
                ' value only after this call, so the cast below must stay after it.
                MyBase.New(rb)
                ' The table is cached once, so every accessor reaches its column objects through a
                ' typed reference instead of casting Table on each call. The cast throws
                ' InvalidCastException if the builder belongs to a table of any other type.
                Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity = CType(Me.Table,pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable)
            End Sub
            
            ''' <summary>
            ''' Each property in this row class follows one pattern: the getter reads its cell
            ''' through the DataRow indexer, using the column object from the cached table, and
            ''' converts it with CType, and the setter writes back through the same indexer. No
            ''' property keeps its own copy of the value in the row object. AccruedInterest and
            ''' AmortAccreation are the only two that add a Try around the read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterFlag() As Integer
                Get
                    ' Unlike AccruedInterest and AmortAccreation, this getter and the other plain
                    ' ones have no DBNull guard. On a DBNull cell, CType throws a bare
                    ' InvalidCastException that names neither the column nor the table. Where the
                    ' source can leave a value empty, check IsNull on the column first.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qMasterFlagColumn),Integer)
                End Get
                Set
                    ' The write goes through the DataRow indexer, which checks the value against
                    ' the column's DataType and raises ColumnChanging and ColumnChanged on the
                    ' table. Inside BeginEdit the value stays the proposed version until EndEdit.
                    ' On a deleted row the write throws DeletedRowInaccessibleException.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qMasterFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date is System.DateTime, so HistoryDate carries a time of day as well as a day.
            ''' Comparing it with = against another Date property such as MarketValueDate gives
            ''' False when the two share a day but differ in time, for example midnight against
            ''' 14:30, so compare the .Date parts when only the day matters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    ' A DBNull cell throws here instead of yielding Date.MinValue, so a missing
                    ' date shows up as an exception and never as a default date. Read LCD, NCD and
                    ' the other Date properties the same way.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.HistoryDateColumn),Date)
                End Get
                Set
                    ' With Option Strict Off a caller may assign a String here, and Visual Basic
                    ' converts it with CDate under the current culture before the setter runs. The
                    ' day and month order of a text value therefore depends on the machine's
                    ' regional settings.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.HistoryDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An empty string is a stored value, distinct from DBNull: an empty qMasterID reads
            ''' back as an empty string, while a DBNull cell throws. A test for IsNull and a test
            ''' for zero length are therefore two separate checks.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    ' A DBNull cell is not turned into Nothing or an empty string; it throws
                    ' InvalidCastException. Test IsNull before reading a code or account string
                    ' that may be absent.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qMasterIDColumn),String)
                End Get
                Set
                    ' With Option Strict Off, a number assigned to this String property is turned
                    ' into text by CStr under the current culture, so a fractional number would
                    ' carry that culture's decimal mark into the stored identifier.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Visual Basic's = on two Strings follows Option Compare, which is Binary unless the
            ''' project sets Text, so comparing qProductType with a literal is case-sensitive by
            ''' default and a lowercase stored value does not equal its uppercase form.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qProductTypeColumn),String)
                End Get
                Set
                    ' If the column defines a MaxLength, a longer String makes this write throw
                    ' ArgumentException, and the cell keeps its previous value.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Subtracting two Date properties yields a TimeSpan, so (MaturityDate -
            ''' PurchaseDate).Days gives 90 for two midnights 90 days apart. If PurchaseDate carries
            ''' 18:00 and MaturityDate carries 06:00 on those same days, the result is 89, because
            ''' Days counts only whole elapsed days.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    ' Each call reads the cell again through the indexer, so a Date copied into a
                    ' local before a loop does not follow later writes to PurchaseDate.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Assigning Nothing to a Date property in Visual Basic stores Date.MinValue, which is
            ''' a real date value and not DBNull. A MarketValueDate cleared that way still reads
            ''' back without throwing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MarketValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MarketValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MaturityDate.Date &lt;= HistoryDate.Date selects rows that mature on or before the
            ''' history day. Comparing the full values would leave out a row whose MaturityDate
            ''' falls on the same day but carries a later time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Strings are immutable, so the caller gets back a value it cannot change in place;
            ''' altering qFundCode in the row takes a call to the setter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qStockCodeColumn),String)
                End Get
                Set
                    ' A ColumnChanging handler on the table can replace the event's ProposedValue,
                    ' and the indexer then stores that replacement, so the value read back from
                    ' qStockCode may differ from the one assigned here.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' If ParcelID holds digit strings, sorting by it is textual: "10" sorts before "9"
            ''' because the first characters, 1 and 9, decide the order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps base-10 digits exactly, together with their scale, so 0.10D * 3 gives
            ''' exactly 0.30D with two decimal places, unlike the Double properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    ' With Option Strict Off, a Double assigned here is converted to Decimal
                    ' before the setter runs. That conversion keeps at most 15 significant digits,
                    ' so 1/3 computed as Double arrives as 0.333333333333333.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Math.Round on a Decimal such as CostSC rounds half to even unless
            ''' MidpointRounding.AwayFromZero is passed: Math.Round(2.345D, 2) gives 2.34 and
            ''' Math.Round(2.355D, 2) gives 2.36.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal arithmetic throws OverflowException past about 7.9E+28 instead of producing
            ''' Infinity. Dividing a Decimal such as CostFC by zero throws DivideByZeroException,
            ''' while a Double division by zero yields Infinity or NaN without an exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DevCostFC has the same Decimal type as CostFC, so their difference needs no
            ''' conversion and stays exact: 1000.50D - 999.75D gives 0.75D.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DevCostFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DevCostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DevCostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Status is compared as plain text. A trailing space or a change of case makes =
            ''' return False, and String.Equals with StringComparison.OrdinalIgnoreCase removes the
            ''' case difference but not the space.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Status() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.StatusColumn),String)
                End Get
                Set
                    ' Outside an edit, a write to an Unchanged row marks it Modified, so
                    ' GetChanges or a DataAdapter update includes the row even when Status is the
                    ' only column written.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.StatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' After a write, the value BookValue held before stays readable through the indexer
            ''' with DataRowVersion.Original until AcceptChanges, and RejectChanges restores it. A
            ''' newly added row has no Original version, so that read throws
            ''' VersionNotFoundException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BookValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BookValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BookValue1Int is Decimal, so it can hold fractions. Assigning it to an Integer with
            ''' Option Strict Off rounds half to even: 2.5 becomes 2 and 3.5 becomes 4.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue1Int() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BookValue1IntColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BookValue1IntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarketValueSC and MarketValueFC are separate columns with no link in this class.
            ''' Setting one never updates the other, so any relation between them, for example
            ''' through ExchgRate, holds only if the calling code writes both.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MarketValueSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MarketValueSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Decimal keeps the scale it was stored with, so 12.50D reads back from
            ''' MarketValueFC as 12.50 and its ToString shows both decimals, where a Double would
            ''' print 12.5.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Comparing RefMarketValueFC with MarketValueFC by = is an exact Decimal test that
            ''' ignores scale: 12.5D = 12.50D is True even though the two print differently.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RefMarketValueFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.RefMarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.RefMarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarketValueSC - LastMarketValue is exact in Decimal, so a change of one cent comes
            ''' out as exactly 0.01 and a comparison of the difference with zero is reliable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastMarketValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.LastMarketValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.LastMarketValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Converting a Double to Decimal with CDec keeps 15 significant digits, so a rate of
            ''' 1.23456789012345678 read from ExchgRate becomes 1.23456789012346 after the
            ''' conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRate() As Double
                Get
                    ' ExchgRate is Double while the amounts are Decimal. In Visual Basic, Decimal
                    ' times Double yields Double, so a product such as CostFC * ExchgRate is
                    ' computed in binary floating point. With Option Strict Off, assigning that
                    ' result to a Decimal property narrows it silently, and rounding can differ
                    ' from an all-Decimal calculation.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExchgRateColumn),Double)
                End Get
                Set
                    ' Double holds NaN and both infinities, so storing them here succeeds. Once
                    ' stored, any CDec of the rate throws OverflowException.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExchgRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnrealisedGainsStock can be negative. Math.Round(-2.5D) gives -2 under the default
            ''' half-to-even rule, and -3 with MidpointRounding.AwayFromZero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsStock() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.UnrealisedGainsStockColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.UnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRGainsStock and CRGainsStock are two independent String columns. Nothing in this
            ''' class checks that one is set when the other is, or that the two differ.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsStock() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRGainsStockColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A String of spaces only is a stored value. String.IsNullOrWhiteSpace catches it
            ''' after the read, while String.IsNullOrEmpty does not.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsStock() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRGainsStockColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnrealisedGainsExchg and UnrealisedGainsStock are stored separately. The row class
            ''' neither sums them nor checks them against BookValue, MarketValueSC or ExchgRate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsExchg() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.UnrealisedGainsExchgColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.UnrealisedGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRGainsExchg is stored text with no format check in this class, so the setter stores
            ''' any String the caller passes exactly as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsExchg() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRGainsExchgColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRGainsExchgColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsExchg() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRGainsExchgColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal zero compares equal whatever its scale, so ValGains holding 0D or 0.00D both
            ''' equal 0, and Math.Sign returns 0 for either.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValGains() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValGainsColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValGainsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The class does not compute CheckValReturn from any other column. The value agrees
            ''' with the other columns only if the code that writes it keeps them in step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckValReturn() As Double
                Get
                    ' CheckValReturn, Ratio, PriceCurr, the yields, qRank and BndCalc_c are
                    ' Double, unlike the Decimal amounts. Comparing them for equality after
                    ' arithmetic is subject to binary rounding, so 0.1 + 0.2 does not equal 0.3 as
                    ' a Double.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CheckValReturnColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CheckValReturnColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Ratio from division by zero is Infinity, or NaN for 0/0, with no exception. NaN =
            ''' NaN is False in Visual Basic, so Double.IsNaN is the test that detects it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Ratio() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.RatioColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.RatioColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' 99.875 is exact in binary because its fraction is seven eighths, but 99.87 is not. A
            ''' PriceCurr of 99.87 is held as the nearest Double, and ToString("F2") still shows
            ''' 99.87.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PriceCurrColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PriceCurrColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Whether PurchaseYTM holds a fraction such as 0.05 or a percentage such as 5 is not
            ''' fixed by this class. The Double accepts both, so every writer and reader of the
            ''' yields has to use the same form.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PurchaseYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValueYTM - PurchaseYTM is Double arithmetic, so a difference that ought to be zero
            ''' can come out as a tiny residue such as 1E-16. A tolerance test such as Math.Abs(a -
            ''' b) &lt; 1E-9 allows for that.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueYTM() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValueYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValueYTMColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Decimal
                Get
                    ' The Try exists only to turn the InvalidCastException that CType raises on a
                    ' DBNull cell into a StrongTypingException. That exception names the column
                    ' and the table and keeps the original as its inner exception. A caller that
                    ' may meet an empty accrued interest should test IsNull on
                    ' AccruedInterestColumn before reading, rather than catch.
                    Try 
                        ' Only InvalidCastException is caught, so a read on a deleted row still
                        ' raises DeletedRowInaccessibleException unchanged, and a cell that holds
                        ' a number returns normally through the Try.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AccruedInterestColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The message is built from two concatenated literals, so the table name
                        ' reads unbroken at run time.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AccruedInterest' in table 'pvLorvoVexPositionMstHstGetFWDHoldin"& _ 
                                "gForMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing DBNull.Value needs the indexer with AccruedInterestColumn, because
                    ' this setter accepts only a Decimal. After that write, the getter above
                    ' throws until a number is stored again.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AccruedInterestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRAccruedInt and CRAccruedInt have no Try wrapper, so a DBNull in either surfaces as
            ''' InvalidCastException, while a DBNull AccruedInterest surfaces as
            ''' StrongTypingException. A handler that reads all three has to catch both types.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAccruedInt() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRAccruedIntColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRAccruedIntColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAccruedInt() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRAccruedIntColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRAccruedIntColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortAccreation() As Decimal
                Get
                    ' The same wrapping as AccruedInterest applies here. StrongTypingException
                    ' derives from DataException, not InvalidCastException, so a handler that
                    ' catches InvalidCastException around the other getters will not catch a
                    ' DBNull read of this column.
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AmortAccreationColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AmortAccreation' in table 'pvLorvoVexPositionMstHstGetFWDHoldi"& _ 
                                "ngForMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' To clear AmortAccreation, write DBNull.Value through the indexer with
                    ' AmortAccreationColumn, because this setter takes only a Decimal. Reads then
                    ' throw StrongTypingException until a number is stored again.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AmortAccreationColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAmortAccre() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRAmortAccreColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRAmortAccreColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAmortAccre() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRAmortAccreColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal is a value type, so changing a local copy of Diminution leaves the cell as
            ''' it was. A new amount is stored only by calling the setter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Diminution() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DiminutionColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DiminutionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRDiminution() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRDiminutionColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRDiminutionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRDiminution() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRDiminutionColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRDiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qBankAccNo is a String, so leading zeros survive: "00123" reads back as "00123",
            ''' whereas converting it to a number would give 123.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qBankAccNoColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIntSector() As Short
                Get
                    ' The column holds a Short, from -32768 to 32767. With Option Strict Off, a
                    ' caller can assign an Integer here that compiles, but a value outside that
                    ' range throws OverflowException at run time.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qIntSectorColumn),Short)
                End Get
                Set
                    ' The value is already a Short by the time it reaches the indexer, so any
                    ' range failure happens at the caller's conversion and not in this setter.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qIntSectorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qRank is a Double, so it holds whole numbers exactly up to 2^53
            ''' (9,007,199,254,740,992). Fractional ranks produced by arithmetic may still differ by
            ''' rounding when compared with =.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRank() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qRankColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qRankColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Board is a plain String column, and this class enforces no list of allowed values,
            ''' so the setter stores any text it is given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Board() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BoardColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BoardColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' With Option Strict Off, a Double assigned to CloseCycle is rounded half to even
            ''' before the setter runs: 1.5 becomes 2 and 2.5 also becomes 2.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseCycle() As Integer
                Get
                    ' The cast to Integer succeeds only when the stored value fits an Integer. A
                    ' DBNull cell throws InvalidCastException as in the other plain getters.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CloseCycleColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CloseCycleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' LCD and NCD are separate Date cells, and nothing here keeps them in order. A caller
            ''' that relies on NCD being later than LCD has to check it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.LCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.LCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AddMonths on NCD clamps to the end of the target month, so day 31 plus one month
            ''' lands on day 30, or on the last day of February.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.NCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.NCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CInt of BndCalc_c rounds half to even, but Fix and Int truncate: Fix(-2.7) is -2 and
            ''' Int(-2.7) is -3.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndCalc_c() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BndCalc_cColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BndCalc_cColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExFaceValue and UnitFaceValue are both Decimal, so ExFaceValue / UnitFaceValue is
            ''' computed to about 28 digits, for example 100D / 3D gives
            ''' 33.333333333333333333333333333, and the division throws DivideByZeroException when
            ''' UnitFaceValue is 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExFaceValueColumn),Decimal)
                End Get
                Set
                    ' Like every setter in this class, this one writes only its own cell. If a
                    ' change to ExFaceValue should also change UnitFaceValue or the amounts, those
                    ' columns need their own writes.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExFaceValueColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
