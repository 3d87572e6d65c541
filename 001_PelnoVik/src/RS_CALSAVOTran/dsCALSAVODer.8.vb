' Defines typed members of the dsCALSAVODer DataSet: row classes that expose table columns as
' typed properties, and event-argument classes that carry a typed row with the action that changed
' it. Each row property reads its column through the DataRow indexer. It converts the returned
' Object with CType when reading and stores the value back through the same indexer when writing,
' so ADO.NET's change tracking and column events handle every write. aaDerSecurityPdfRow gets its
' table reference in its constructor, and every property depends on that reference. The
' RowChangeEvent classes are immutable pairs of row and DataRowAction, and the delegate at the end
' gives the handler signature for one of them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVODer
    Inherits DataSet
    
    Partial Public Class aaDerEventMngtCalsavoRow
        Inherits DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCodeAttribute makes the debugger step over this accessor while Just My
        ''' Code is on, so stopping inside it needs an explicit breakpoint; the same holds for every
        ''' accessor below that carries the attribute.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlKIPricePerc() As Double
            Get
                ' The indexer returns Object and CType unboxes it to Double, so a cell holding
                ' DBNull raises InvalidCastException here rather than yielding 0 or NaN; test
                ' IsNull on the column before reading when the value may be absent.
                Return CType(Me(Me.tableaaDerEventMngtCalsavo.FlKIPricePercColumn),Double)
            End Get
            Set
                ' Writing through the DataRow indexer raises the table's ColumnChanging and
                ' ColumnChanged events, and moves an Unchanged row to Modified, so a later
                ' DataAdapter update will include this row.
                Me(Me.tableaaDerEventMngtCalsavo.FlKIPricePercColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FlKIPrice is backed by its own column, separate from FlKIPricePerc; writing one never
        ''' recalculates or touches the other, so any relation between them must be kept by the
        ''' calling code.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlKIPrice() As Double
            Get
                ' Same unboxing as FlKIPricePerc: a DBNull cell fails the CType conversion to
                ' Double instead of returning a default.
                Return CType(Me(Me.tableaaDerEventMngtCalsavo.FlKIPriceColumn),Double)
            End Get
            Set
                Me(Me.tableaaDerEventMngtCalsavo.FlKIPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInBy stores its text unchanged; no trimming, case folding or length check happens in
        ''' this property.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' CType cannot turn DBNull into a String, so an empty cell throws
                ' InvalidCastException instead of returning Nothing or an empty string; check
                ' IsNull first when the column may be unset.
                Return CType(Me(Me.tableaaDerEventMngtCalsavo.KeyInByColumn),String)
            End Get
            Set
                ' Like every setter here, a write inside BeginEdit and EndEdit is held as a
                ' proposed value until EndEdit, and RejectChanges can roll it back to the
                ' original.
                Me(Me.tableaaDerEventMngtCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is VB's name for DateTime, so the value keeps any time-of-day part stored in the
        ''' cell; comparing only calendar days needs the Date property of the result.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' A DBNull cell fails this CType to Date the same way the numeric getters fail,
                ' because DateTime is a value type with no null state.
                Return CType(Me(Me.tableaaDerEventMngtCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDerEventMngtCalsavo.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDerSecurityPdfRow
        Inherits DataRow
        
        ''' <summary>
        ''' Cached typed reference to the owning table, set once in the constructor, so each
        ''' property can reach its column object directly without casting Me.Table on every access.
        ''' </summary>
        Private tableaaDerSecurityPdf As aaDerSecurityPdfDataTable
        
        ''' <summary>
        ''' Friend keeps construction inside this assembly, and a DataRowBuilder is only supplied by
        ''' ADO.NET when a table builds a row, so callers get rows of this type from the table, for
        ''' example through NewRow, not from this constructor.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor attaches the row to its table, and Me.Table is only available
            ' after that call; this is why the cast on the next line must come second.
            MyBase.New(rb)
            ' CType throws InvalidCastException if the row is being built for a table of another
            ' type, so an aaDerSecurityPdfRow can only exist inside an aaDerSecurityPdfDataTable.
            Me.tableaaDerSecurityPdf = CType(Me.Table,aaDerSecurityPdfDataTable)
        End Sub
        
        ''' <summary>
        ''' Every property below follows one pattern: read through the cached table's column object
        ''' and CType to the declared type, and write back through the indexer.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qDerLink() As String
            Get
                ' As with the other String getters, a DBNull cell throws InvalidCastException at
                ' this CType instead of giving Nothing.
                Return CType(Me(Me.tableaaDerSecurityPdf.qDerLinkColumn),String)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.qDerLinkColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' The stored code is returned exactly as held in the cell, with no trimming or
                ' case change, so comparisons against it are sensitive to stray spaces and case.
                Return CType(Me(Me.tableaaDerSecurityPdf.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.qStockCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qDerType() As String
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.qDerTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.qDerTypeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.qCPCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Exchange() As String
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.ExchangeColumn),String)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.ExchangeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IssueDate, GuaranteedEndDate and MaturityDate are three independent Date columns;
        ''' nothing in these setters enforces an order such as issue before maturity, so any such
        ''' rule must be checked by the caller.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IssueDate() As Date
            Get
                ' Reading an unset date cell fails at this CType instead of returning
                ' Date.MinValue, because DBNull has no conversion to DateTime.
                Return CType(Me(Me.tableaaDerSecurityPdf.IssueDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.IssueDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GuaranteedEndDate() As Date
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.GuaranteedEndDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.GuaranteedEndDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' fPriceMultiple is a Double while iContractMultiple below is an Integer, so fractional
        ''' multiples can only be held in this column.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.fPriceMultipleColumn),Double)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.fPriceMultipleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' With Option Strict Off, passing a Double to this Integer setter converts it with
        ''' banker's rounding: 2.5 becomes 2 and 3.5 becomes 4, so fractional input is silently
        ''' rounded before it reaches the column.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iContractMultiple() As Integer
            Get
                ' The cell is unboxed straight to Integer; a DBNull cell throws
                ' InvalidCastException rather than reading as 0.
                Return CType(Me(Me.tableaaDerSecurityPdf.iContractMultipleColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.iContractMultipleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The mn columns are Decimal, which keeps base-10 amounts exact: storing 0.1D and reading
        ''' it back gives exactly 0.1, while the same value in a Double column such as fStrikePrice
        ''' is held only approximately.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mnSpotMthDep() As Decimal
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.mnSpotMthDepColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.mnSpotMthDepColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as Decimal like mnSpotMthDep; mixing it with the Double columns in arithmetic needs
        ''' an explicit conversion, and with Option Strict Off that conversion happens implicitly
        ''' and may lose precision.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mnBackMthDep() As Decimal
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.mnBackMthDepColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.mnBackMthDepColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal arithmetic on this value raises OverflowException instead of wrapping when a
        ''' result exceeds the Decimal range, roughly 7.9E28.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mnSpreadDep() As Decimal
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.mnSpreadDepColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.mnSpreadDepColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Decimal storage as the other mn columns, so fees added together stay exact to the
        ''' cent with no binary rounding drift.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mnClearingFee() As Decimal
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.mnClearingFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.mnClearingFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The limit is an Integer, capped at 2147483647; under Option Strict Off, passing a Long
        ''' such as 3000000000 fails with OverflowException during the conversion, before the setter
        ''' runs.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMaxContractLimit() As Integer
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.iMaxContractLimitColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.iMaxContractLimitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter accepts any string; only limits configured on the column itself, such as
        ''' MaxLength or AllowDBNull, are enforced when the indexer stores it.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaOptType_PutCall() As String
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.vaOptType_PutCallColumn),String)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.vaOptType_PutCallColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like vaOptType_PutCall, this string is stored as given; no list of allowed values is
        ''' checked in this property.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaOptType_AE() As String
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.vaOptType_AEColumn),String)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.vaOptType_AEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double storage means values such as 0.1 are held approximately, so exact equality tests
        ''' between strike prices can fail after arithmetic; compare within a tolerance.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fStrikePrice() As Double
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.fStrikePriceColumn),Double)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.fStrikePriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' vaLinkedAsset is plain text in its own column; this row holds no object reference to
        ''' another row, so any lookup it implies must be done separately.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaLinkedAsset() As String
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.vaLinkedAssetColumn),String)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.vaLinkedAssetColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' fIntRate is returned as the raw Double in the cell; nothing here scales it, so callers
        ''' must agree on whether 5 or 0.05 is stored for the same rate.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fIntRate() As Double
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.fIntRateColumn),Double)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.fIntRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' dtLCD and dtNCD are separate Date columns with no link kept between them; changing one
        ''' never shifts the other.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dtLCD() As Date
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.dtLCDColumn),Date)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.dtLCDColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dtNCD() As Date
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.dtNCDColumn),Date)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.dtNCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Currency codes are stored as free text; no case or length rule is applied on read or
        ''' write.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaFloatIndex() As String
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.vaFloatIndexColumn),String)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.vaFloatIndexColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An Integer column; a DBNull cell throws at the CType instead of reading as 0, so an
        ''' unset value cannot be told apart from 0 without IsNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iFrecuency() As Integer
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.iFrecuencyColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.iFrecuencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Basis is a bare Integer code; the meaning of each number is not set by this property,
        ''' which stores whatever value it receives.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Basis() As Integer
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.BasisColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.BasisColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFloatCurrency() As String
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.qFloatCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.qFloatCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' iCalcMethod is a Short, range -32768 to 32767; passing an Integer such as 40000 under
        ''' Option Strict Off raises OverflowException when it is narrowed to Short, before the
        ''' column is touched.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iCalcMethod() As Short
            Get
                ' The cell is unboxed to Short, so a DBNull cell throws InvalidCastException here.
                Return CType(Me(Me.tableaaDerSecurityPdf.iCalcMethodColumn),Short)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.iCalcMethodColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyPair() As String
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.qCurrencyPairColumn),String)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.qCurrencyPairColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also a Short, with the same -32768 to 32767 range and overflow on wider input as
        ''' iCalcMethod.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iTotalObsPeriod() As Short
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.iTotalObsPeriodColumn),Short)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.iTotalObsPeriodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Description text is stored and returned unchanged; an unset description throws at the
        ''' CType like the other String getters.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DerDescription() As String
            Get
                Return CType(Me(Me.tableaaDerSecurityPdf.DerDescriptionColumn),String)
            End Get
            Set
                Me(Me.tableaaDerSecurityPdf.DerDescriptionColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDerTypeCalsavoRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' The row the event concerns, fixed at construction; nothing in this class replaces it
        ''' afterwards.
        ''' </summary>
        Private eventRow As aaDerTypeCalsavoRow
        
        ''' <summary>
        ''' What happened to the row, for example Add, Change, Delete or Commit, as reported by
        ''' ADO.NET when the event was raised.
        ''' </summary>
        Private eventAction As DataRowAction
        
        ''' <summary>
        ''' Takes the row and action together, so a handler always receives both at once; nothing in
        ''' the constructor checks row for Nothing.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDerTypeCalsavoRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDerTypeCalsavoRow
            Get
                ' Returns the stored typed row, sparing handlers a cast from the plain DataRow
                ' given by DataRowChangeEventArgs.
                Return Me.eventRow
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Handlers switch on this value to tell a new row from an edit, deletion or
                ' commit, because the same event type is used for all of them.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDerCurHedgeRatioCalsavoRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Holds an aaDerCurHedgeRatioCalsavoRow; like the other event classes, both fields are set
        ''' only in the constructor, so the object is effectively immutable.
        ''' </summary>
        Private eventRow As aaDerCurHedgeRatioCalsavoRow
        
        Private eventAction As DataRowAction
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDerCurHedgeRatioCalsavoRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDerCurHedgeRatioCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' On a Delete action the row may no longer give access to its current values, so
                ' handlers should read the original version if they need the deleted data.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDORDAVIOFwdCurveHstRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Typed row for the forward-curve history table; the surrounding class is a plain carrier,
        ''' with no logic besides storing and returning these two fields.
        ''' </summary>
        Private eventRow As aaDORDAVIOFwdCurveHstRow
        
        Private eventAction As DataRowAction
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIOFwdCurveHstRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIOFwdCurveHstRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pvaaDerSecurityPDFSelectRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Carries a pvaaDerSecurityPDFSelectRow; the row type is a different class from
        ''' aaDerSecurityPdfRow, so handlers cannot use one in place of the other.
        ''' </summary>
        Private eventRow As pvaaDerSecurityPDFSelectRow
        
        Private eventAction As DataRowAction
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pvaaDerSecurityPDFSelectRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pvaaDerSecurityPDFSelectRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDerAttributeCodeCalsavoRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' The attribute-code row and its action are held for the lifetime of the event object.
        ''' </summary>
        Private eventRow As aaDerAttributeCodeCalsavoRow
        
        Private eventAction As DataRowAction
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDerAttributeCodeCalsavoRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDerAttributeCodeCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDerAttributeCalsavoRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Holds an aaDerAttributeCalsavoRow, a separate type from the attribute-code row carried
        ''' by the previous event class.
        ''' </summary>
        Private eventRow As aaDerAttributeCalsavoRow
        
        Private eventAction As DataRowAction
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDerAttributeCalsavoRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDerAttributeCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDerUnderlyingCalsavoRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' The underlying row this event reports on, set once in the constructor.
        ''' </summary>
        Private eventRow As aaDerUnderlyingCalsavoRow
        
        Private eventAction As DataRowAction
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDerUnderlyingCalsavoRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDerUnderlyingCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDerCouponEventMngtCalsavoRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Coupon event row carried to handlers alongside its action.
        ''' </summary>
        Private eventRow As aaDerCouponEventMngtCalsavoRow
        
        Private eventAction As DataRowAction
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDerCouponEventMngtCalsavoRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDerCouponEventMngtCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDerEventMngtCalsavoRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' The row passed here is an aaDerEventMngtCalsavoRow, whose getters throw on DBNull columns.
        ''' Handlers reading its prices should test for DBNull first.
        ''' </summary>
        Private eventRow As aaDerEventMngtCalsavoRow
        
        ''' <summary>
        ''' Action set at construction; a handler can use it to skip reading prices on a Delete,
        ''' where current values may not be accessible.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDerEventMngtCalsavoRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDerEventMngtCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDerSecurityPdfRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Typed aaDerSecurityPdfRow; handlers reading its value-type columns, such as the Date or
        ''' Decimal ones, face the same DBNull conversion failure as direct readers.
        ''' </summary>
        Private eventRow As aaDerSecurityPdfRow
        
        Private eventAction As DataRowAction
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDerSecurityPdfRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDerSecurityPdfRow
            Get
                ' Returns the row with its typed properties, so handlers can read columns such as
                ' fStrikePrice without indexing by column name.
                Return Me.eventRow
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for the forward-curve history row events: the sender plus an
    ''' aaDORDAVIOFwdCurveHstRowChangeEvent carrying the typed row and its action.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub aaDORDAVIOFwdCurveHstRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOFwdCurveHstRowChangeEvent)
    
End Class
End Namespace
