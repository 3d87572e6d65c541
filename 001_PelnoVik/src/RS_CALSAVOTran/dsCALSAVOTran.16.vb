' Gives typed access to one fund-settings table inside a typed DataSet. Column accessors return
' DataColumn references cached in fields, and row helpers count, index, add, find and clone rows.
' InitVars fills the cached fields by looking up each column by name in the base Columns
' collection. Clone relies on CreateInstance for a copy of the right class and then reruns
' InitVars so the copy points at its own columns. The long add overload writes values by position,
' so its argument order must match the table's column order.
Option Strict Off
Option Explicit On


Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOFundCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFundCalsavoRow)
        
        ''' <summary>
        ''' The Column properties in this block do no lookup of their own. Each returns a field that
        ''' InitVars fills by name, so the result is Nothing before InitVars runs and for any name
        ''' the table lacks. Columns added or removed later stay invisible here until InitVars runs
        ''' again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchangeGnLFlagColumn() As Global.System.Data.DataColumn
            Get
                ' ExchangeGnLFlag fills slot 98 of the value array built by the long add overload,
                ' where it arrives as a Short. A Short is a value type, so that overload always
                ' writes a number here and never leaves it DBNull.
                Return Me.columnExchangeGnLFlag
            End Get
        End Property

        ''' <summary>
        ''' qInvType fills slot 99 as a String. The cash, bond and equity variants below fill slots
        ''' 100 to 102 in the same order as these properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qInvTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqInvType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCshInvTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCshInvType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBndInvTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBndInvType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEqtInvTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEqtInvType
            End Get
        End Property

        ''' <summary>
        ''' EOYRolloverGraceMth arrives as a Short in slot 103. A caller that passes Nothing stores
        ''' 0, because Nothing converts to the value type's default before it reaches the array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EOYRolloverGraceMthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEOYRolloverGraceMth
            End Get
        End Property

        ''' <summary>
        ''' CshAccruedValuation is passed as an Integer in slot 104, while AmortMethod two slots
        ''' later is a Short. Both are boxed into the Object array, and each DataColumn's own type
        ''' governs the conversion when ItemArray is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CshAccruedValuationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCshAccruedValuation
            End Get
        End Property

        ''' <summary>
        ''' PricingCurrency in slot 105 is a String, so it can reach ItemArray as Nothing. A Nothing
        ''' element makes the row take the column's default value instead of an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PricingCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPricingCurrency
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmortMethod
            End Get
        End Property

        ''' <summary>
        ''' AgentCode in slot 107 and LicenseAgent in slot 116 are both Strings. Swapping them at a
        ''' call site compiles and silently stores each value in the other's column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AgentCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgentCode
            End Get
        End Property

        ''' <summary>
        ''' LastMailDate in slot 108 is a Date parameter, so a caller's Nothing becomes
        ''' Date.MinValue rather than DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastMailDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastMailDate
            End Get
        End Property

        ''' <summary>
        ''' MailFlag and WithdrawalFlag in slots 109 and 110 are Integer flags, unlike the Short
        ''' flags such as ExchangeGnLFlag. Only argument position keeps two adjacent Integers apart.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MailFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WithdrawalFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWithdrawalFlag
            End Get
        End Property

        ''' <summary>
        ''' PerfFeeFreq is an Integer in slot 111 and PerfFeeRate is a Double in slot 112. Because
        ''' their types differ, passing a fractional rate in the frequency position is narrowed by
        ''' the call's conversion rather than rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PerfFeeFreqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfFeeFreq
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PerfFeeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfFeeRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseFundCode
            End Get
        End Property

        ''' <summary>
        ''' BndAccIntCalc and CPAccIntCalc fill slots 114 and 115, both as Integers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BndAccIntCalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBndAccIntCalc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPAccIntCalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPAccIntCalc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LicenseAgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicenseAgent
            End Get
        End Property

        ''' <summary>
        ''' ValidFrom and ValidTo fill slots 117 and 118. The add overload stores the pair as given
        ''' without comparing them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValidFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidFrom
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValidToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidTo
            End Get
        End Property

        ''' <summary>
        ''' LastAccCloseDate is the final slot of the 120-value array, index 119, and pairs with the
        ''' last assignment in InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastAccCloseDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastAccCloseDate
            End Get
        End Property

        ''' <summary>
        ''' Count reads Rows.Count on each call, so it includes every row still in the collection.
        ''' That covers rows marked Deleted until changes are accepted. Browsable(false) keeps it
        ''' out of designer property grids.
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
        ''' Indexes by position from 0 to Count minus 1. Any other index raises an exception from
        ''' the row collection. The cast succeeds for rows this table created, because its NewRow
        ''' produces this row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFundCalsavoRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOFundCalsavoRow)
            End Get
        End Property

        ''' <summary>
        ''' Attaches a row built elsewhere. Rows.Add rejects a row that already belongs to a table,
        ''' and it applies the table's constraints at this point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOFundCalsavoRow(ByVal row As aaDORDAVIOFundCalsavoRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and attaches a row in one call, with one argument per column in a fixed
        ''' order, and returns the attached row. Each non-String argument is a value type, so only
        ''' String columns can end up at their default through a Nothing argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOFundCalsavoRow( _
                    ByVal qFundCode As String,  _
                    ByVal FundPrefix As String,  _
                    ByVal FundPrefixMap As String,  _
                    ByVal FundName As String,  _
                    ByVal FundDesc As String,  _
                    ByVal BNDSource As Short,  _
                    ByVal EQTSource As Short,  _
                    ByVal DEVSource As Short,  _
                    ByVal FXSource As Short,  _
                    ByVal FundCurrency As String,  _
                    ByVal PaymentEntityLoc As String,  _
                    ByVal PaymentEntityFor As String,  _
                    ByVal ForeignLiquidityCurr As String,  _
                    ByVal qManagerCode As String,  _
                    ByVal qCPCode As String,  _
                    ByVal ADI As String,  _
                    ByVal ADINo As String,  _
                    ByVal EqtMonitorFlag As Short,  _
                    ByVal BndMonitorFlag As Short,  _
                    ByVal FundPaidUpCapital As Double,  _
                    ByVal MgsFlag As Short,  _
                    ByVal qCDSAcc As String,  _
                    ByVal FinanceYrStart As Date,  _
                    ByVal FinanceYrEnd As Date,  _
                    ByVal NomFinanceYrEnd As Date,  _
                    ByVal InactiveDate As Date,  _
                    ByVal PlaceFlag As Short,  _
                    ByVal qCshCPGroup As String,  _
                    ByVal MaxTenor As Integer,  _
                    ByVal SMFIslamic As Short,  _
                    ByVal LimitGrp As Short,  _
                    ByVal PrintPageFlag As Short,  _
                    ByVal _7DLimit As Double,  _
                    ByVal _31DLimit As Double,  _
                    ByVal CreditLimit As Short,  _
                    ByVal qFundType As Short,  _
                    ByVal BndInLimit As Double,  _
                    ByVal Inactive As Short,  _
                    ByVal qCompanyID As String,  _
                    ByVal FundSortIndex As Integer,  _
                    ByVal SpecialValuation As Short,  _
                    ByVal ManagementFee As String,  _
                    ByVal TrusteeFee As String,  _
                    ByVal ForeignFlag As Short,  _
                    ByVal UTFlag As Short,  _
                    ByVal FG1 As String,  _
                    ByVal FG2 As String,  _
                    ByVal ContactPerson As String,  _
                    ByVal Address As String,  _
                    ByVal qCity As String,  _
                    ByVal PostCode As String,  _
                    ByVal qState As String,  _
                    ByVal qCountry As String,  _
                    ByVal Email As String,  _
                    ByVal Website As String,  _
                    ByVal Tel As String,  _
                    ByVal Fax As String,  _
                    ByVal IC As String,  _
                    ByVal KWSPCode As String,  _
                    ByVal qIndexBenchmark As String,  _
                    ByVal qIndexBenchmarkPlus As Double,  _
                    ByVal StampDutyFlag As Integer,  _
                    ByVal Islamic As Integer,  _
                    ByVal ValuationMethod As Integer,  _
                    ByVal FWDValuMethod As Short,  _
                    ByVal FundCycle As Integer,  _
                    ByVal qModalCode As String,  _
                    ByVal BondProcess As Integer,  _
                    ByVal BondTrnMethod As Integer,  _
                    ByVal EQTProcess As Integer,  _
                    ByVal ExtBnkAcc As String,  _
                    ByVal PayMgtFeeFlag As Integer,  _
                    ByVal PayOthFeeFlag As Integer,  _
                    ByVal HiddenName1 As String,  _
                    ByVal HiddenName2 As String,  _
                    ByVal HiddenAdd1 As String,  _
                    ByVal HiddenAdd2 As String,  _
                    ByVal HiddenAdd3 As String,  _
                    ByVal UPCapSettLeg As Integer,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal ExpFlag As Boolean,  _
                    ByVal GSTExpFlag As Boolean,  _
                    ByVal MonitorFlag As Short,  _
                    ByVal RollEOYFlag As Short,  _
                    ByVal SkipLimitCheck As Boolean,  _
                    ByVal FundCountryID As String,  _
                    ByVal MaxPriceRise As Double,  _
                    ByVal MaxPriceFall As Double,  _
                    ByVal EndInitOffPeriod As Date,  _
                    ByVal InitOffPrice As Decimal,  _
                    ByVal qStrategyCode As String,  _
                    ByVal SkipAmortAccre As Integer,  _
                    ByVal IncPurificationFlag As Boolean,  _
                    ByVal UPMultiClassType As Short,  _
                    ByVal RiskFactor As Double,  _
                    ByVal ShadowFlag As Short,  _
                    ByVal MirrorMstFund As String,  _
                    ByVal ExchangeGnLFlag As Short,  _
                    ByVal qInvType As String,  _
                    ByVal qCshInvType As String,  _
                    ByVal qBndInvType As String,  _
                    ByVal qEqtInvType As String,  _
                    ByVal EOYRolloverGraceMth As Short,  _
                    ByVal CshAccruedValuation As Integer,  _
                    ByVal PricingCurrency As String,  _
                    ByVal AmortMethod As Short,  _
                    ByVal AgentCode As String,  _
                    ByVal LastMailDate As Date,  _
                    ByVal MailFlag As Integer,  _
                    ByVal WithdrawalFlag As Integer,  _
                    ByVal PerfFeeFreq As Integer,  _
                    ByVal PerfFeeRate As Double,  _
                    ByVal BaseFundCode As String,  _
                    ByVal BndAccIntCalc As Integer,  _
                    ByVal CPAccIntCalc As Integer,  _
                    ByVal LicenseAgent As String,  _
                    ByVal ValidFrom As Date,  _
                    ByVal ValidTo As Date,  _
                    ByVal LastAccCloseDate As Date) As aaDORDAVIOFundCalsavoRow
            ' NewRow returns a detached row with this table's schema and its column defaults
            ' already set. The table is unchanged until the row is added below.
            Dim rowaaDORDAVIOFundCalsavoRow As aaDORDAVIOFundCalsavoRow = CType(Me.NewRow,aaDORDAVIOFundCalsavoRow)
            ' The order is the contract. ItemArray assigns by position, so slot 0 (qFundCode) goes
            ' to the first column and slot 119 (LastAccCloseDate) to the 120th. A column inserted
            ' into the schema without a matching value inserted at the same position shifts every
            ' later value into the wrong column.
            Dim columnValuesArray() As Object = New Object() {qFundCode, FundPrefix, FundPrefixMap, FundName, FundDesc, BNDSource, EQTSource, DEVSource, FXSource, FundCurrency, PaymentEntityLoc, PaymentEntityFor, ForeignLiquidityCurr, qManagerCode, qCPCode, ADI, ADINo, EqtMonitorFlag, BndMonitorFlag, FundPaidUpCapital, MgsFlag, qCDSAcc, FinanceYrStart, FinanceYrEnd, NomFinanceYrEnd, InactiveDate, PlaceFlag, qCshCPGroup, MaxTenor, SMFIslamic, LimitGrp, PrintPageFlag, _7DLimit, _31DLimit, CreditLimit, qFundType, BndInLimit, Inactive, qCompanyID, FundSortIndex, SpecialValuation, ManagementFee, TrusteeFee, ForeignFlag, UTFlag, FG1, FG2, ContactPerson, Address, qCity, PostCode, qState, qCountry, Email, Website, Tel, Fax, IC, KWSPCode, qIndexBenchmark, qIndexBenchmarkPlus, StampDutyFlag, Islamic, ValuationMethod, FWDValuMethod, FundCycle, qModalCode, BondProcess, BondTrnMethod, EQTProcess, ExtBnkAcc, PayMgtFeeFlag, PayOthFeeFlag, HiddenName1, HiddenName2, HiddenAdd1, HiddenAdd2, HiddenAdd3, UPCapSettLeg, KeyInDate, KeyInBy, ExpFlag, GSTExpFlag, MonitorFlag, RollEOYFlag, SkipLimitCheck, FundCountryID, MaxPriceRise, MaxPriceFall, EndInitOffPeriod, InitOffPrice, qStrategyCode, SkipAmortAccre, IncPurificationFlag, UPMultiClassType, RiskFactor, ShadowFlag, MirrorMstFund, ExchangeGnLFlag, qInvType, qCshInvType, qBndInvType, qEqtInvType, EOYRolloverGraceMth, CshAccruedValuation, PricingCurrency, AmortMethod, AgentCode, LastMailDate, MailFlag, WithdrawalFlag, PerfFeeFreq, PerfFeeRate, BaseFundCode, BndAccIntCalc, CPAccIntCalc, LicenseAgent, ValidFrom, ValidTo, LastAccCloseDate}
            ' Setting ItemArray converts each element to its column's type. An element that cannot
            ' convert, or an array longer than the column count, raises an exception while the row
            ' is still detached, so the table stays unchanged.
            rowaaDORDAVIOFundCalsavoRow.ItemArray = columnValuesArray
            ' Unique and primary-key constraints are checked on attach, and the row's state
            ' becomes Added. If qFundCode is the key, as FindByqFundCode expects, a second row
            ' with an existing code fails here.
            Me.Rows.Add(rowaaDORDAVIOFundCalsavoRow)
            ' The returned instance is the one now held in Rows, so later edits through it change
            ' the table directly.
            Return rowaaDORDAVIOFundCalsavoRow
        End Function

        ''' <summary>
        ''' Rows.Find searches the primary key, and the one-element key array means the key must be
        ''' a single column. For example, looking up a code with no matching row returns Nothing, so
        ''' callers must test the result. A table without a primary key raises
        ''' MissingPrimaryKeyException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundCode(ByVal qFundCode As String) As aaDORDAVIOFundCalsavoRow
            Return CType(Me.Rows.Find(New Object() {qFundCode}),aaDORDAVIOFundCalsavoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema but no rows. It builds the new table through
            ' CreateInstance, which is why the cast to this class succeeds.
            Dim cln As aaDORDAVIOFundCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOFundCalsavoDataTable)
            ' Rebinding is needed so the copy's accessors return the copy's own DataColumn
            ' objects. If they pointed at the source's columns, reads and writes would target the
            ' wrong table.
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base copy routines create tables through this method, so clones and copies keep
            ' this typed class instead of a plain DataTable.
            Return New aaDORDAVIOFundCalsavoDataTable()
        End Function

        ''' <summary>
        ''' Binds each field by looking up its column name. The string indexer returns Nothing for
        ''' an unknown name instead of throwing, so a renamed column fails later as a Nothing
        ''' accessor rather than here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' qFundCode comes first, matching slot 0 of the add array, and is the column that
            ' FindByqFundCode searches as the key.
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnFundPrefix = MyBase.Columns("FundPrefix")
            Me.columnFundPrefixMap = MyBase.Columns("FundPrefixMap")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnFundDesc = MyBase.Columns("FundDesc")
            Me.columnBNDSource = MyBase.Columns("BNDSource")
            Me.columnEQTSource = MyBase.Columns("EQTSource")
            Me.columnDEVSource = MyBase.Columns("DEVSource")
            Me.columnFXSource = MyBase.Columns("FXSource")
            Me.columnFundCurrency = MyBase.Columns("FundCurrency")
            Me.columnPaymentEntityLoc = MyBase.Columns("PaymentEntityLoc")
            Me.columnPaymentEntityFor = MyBase.Columns("PaymentEntityFor")
            Me.columnForeignLiquidityCurr = MyBase.Columns("ForeignLiquidityCurr")
            Me.columnqManagerCode = MyBase.Columns("qManagerCode")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnADI = MyBase.Columns("ADI")
            Me.columnADINo = MyBase.Columns("ADINo")
            Me.columnEqtMonitorFlag = MyBase.Columns("EqtMonitorFlag")
            Me.columnBndMonitorFlag = MyBase.Columns("BndMonitorFlag")
            Me.columnFundPaidUpCapital = MyBase.Columns("FundPaidUpCapital")
            Me.columnMgsFlag = MyBase.Columns("MgsFlag")
            Me.columnqCDSAcc = MyBase.Columns("qCDSAcc")
            Me.columnFinanceYrStart = MyBase.Columns("FinanceYrStart")
            Me.columnFinanceYrEnd = MyBase.Columns("FinanceYrEnd")
            Me.columnNomFinanceYrEnd = MyBase.Columns("NomFinanceYrEnd")
            Me.columnInactiveDate = MyBase.Columns("InactiveDate")
            Me.columnPlaceFlag = MyBase.Columns("PlaceFlag")
            Me.columnqCshCPGroup = MyBase.Columns("qCshCPGroup")
            Me.columnMaxTenor = MyBase.Columns("MaxTenor")
            Me.columnSMFIslamic = MyBase.Columns("SMFIslamic")
            Me.columnLimitGrp = MyBase.Columns("LimitGrp")
            Me.columnPrintPageFlag = MyBase.Columns("PrintPageFlag")
            ' The names 7DLimit and 31DLimit start with digits, which VB identifiers cannot. The
            ' fields therefore become column7DLimit and column31DLimit, and the add parameters
            ' carry a leading underscore. The lookup strings must keep the bare names to match the
            ' columns.
            Me.column7DLimit = MyBase.Columns("7DLimit")
            Me.column31DLimit = MyBase.Columns("31DLimit")
            Me.columnCreditLimit = MyBase.Columns("CreditLimit")
            Me.columnqFundType = MyBase.Columns("qFundType")
            Me.columnBndInLimit = MyBase.Columns("BndInLimit")
            Me.columnInactive = MyBase.Columns("Inactive")
            Me.columnqCompanyID = MyBase.Columns("qCompanyID")
            Me.columnFundSortIndex = MyBase.Columns("FundSortIndex")
            Me.columnSpecialValuation = MyBase.Columns("SpecialValuation")
            Me.columnManagementFee = MyBase.Columns("ManagementFee")
            Me.columnTrusteeFee = MyBase.Columns("TrusteeFee")
            Me.columnForeignFlag = MyBase.Columns("ForeignFlag")
            Me.columnUTFlag = MyBase.Columns("UTFlag")
            Me.columnFG1 = MyBase.Columns("FG1")
            Me.columnFG2 = MyBase.Columns("FG2")
            Me.columnContactPerson = MyBase.Columns("ContactPerson")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnqCity = MyBase.Columns("qCity")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnqState = MyBase.Columns("qState")
            Me.columnqCountry = MyBase.Columns("qCountry")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnWebsite = MyBase.Columns("Website")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnIC = MyBase.Columns("IC")
            Me.columnKWSPCode = MyBase.Columns("KWSPCode")
            Me.columnqIndexBenchmark = MyBase.Columns("qIndexBenchmark")
            Me.columnqIndexBenchmarkPlus = MyBase.Columns("qIndexBenchmarkPlus")
            Me.columnStampDutyFlag = MyBase.Columns("StampDutyFlag")
            Me.columnIslamic = MyBase.Columns("Islamic")
            Me.columnValuationMethod = MyBase.Columns("ValuationMethod")
            Me.columnFWDValuMethod = MyBase.Columns("FWDValuMethod")
            Me.columnFundCycle = MyBase.Columns("FundCycle")
            Me.columnqModalCode = MyBase.Columns("qModalCode")
            Me.columnBondProcess = MyBase.Columns("BondProcess")
            Me.columnBondTrnMethod = MyBase.Columns("BondTrnMethod")
            Me.columnEQTProcess = MyBase.Columns("EQTProcess")
            Me.columnExtBnkAcc = MyBase.Columns("ExtBnkAcc")
            Me.columnPayMgtFeeFlag = MyBase.Columns("PayMgtFeeFlag")
            Me.columnPayOthFeeFlag = MyBase.Columns("PayOthFeeFlag")
            Me.columnHiddenName1 = MyBase.Columns("HiddenName1")
            Me.columnHiddenName2 = MyBase.Columns("HiddenName2")
            Me.columnHiddenAdd1 = MyBase.Columns("HiddenAdd1")
            Me.columnHiddenAdd2 = MyBase.Columns("HiddenAdd2")
            Me.columnHiddenAdd3 = MyBase.Columns("HiddenAdd3")
            Me.columnUPCapSettLeg = MyBase.Columns("UPCapSettLeg")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            ' ExpFlag, GSTExpFlag, SkipLimitCheck and IncPurificationFlag are the four columns the
            ' add overload fills with Booleans. The other flags arrive as Short or Integer values.
            Me.columnExpFlag = MyBase.Columns("ExpFlag")
            Me.columnGSTExpFlag = MyBase.Columns("GSTExpFlag")
            Me.columnMonitorFlag = MyBase.Columns("MonitorFlag")
            Me.columnRollEOYFlag = MyBase.Columns("RollEOYFlag")
            Me.columnSkipLimitCheck = MyBase.Columns("SkipLimitCheck")
            Me.columnFundCountryID = MyBase.Columns("FundCountryID")
            Me.columnMaxPriceRise = MyBase.Columns("MaxPriceRise")
            Me.columnMaxPriceFall = MyBase.Columns("MaxPriceFall")
            Me.columnEndInitOffPeriod = MyBase.Columns("EndInitOffPeriod")
            ' InitOffPrice is the one column the add overload fills with a Decimal. The other
            ' fractional values, such as MaxPriceRise and RiskFactor, are passed as Doubles.
            Me.columnInitOffPrice = MyBase.Columns("InitOffPrice")
            Me.columnqStrategyCode = MyBase.Columns("qStrategyCode")
            Me.columnSkipAmortAccre = MyBase.Columns("SkipAmortAccre")
            Me.columnIncPurificationFlag = MyBase.Columns("IncPurificationFlag")
            Me.columnUPMultiClassType = MyBase.Columns("UPMultiClassType")
            Me.columnRiskFactor = MyBase.Columns("RiskFactor")
            Me.columnShadowFlag = MyBase.Columns("ShadowFlag")
            Me.columnMirrorMstFund = MyBase.Columns("MirrorMstFund")
            Me.columnExchangeGnLFlag = MyBase.Columns("ExchangeGnLFlag")
            Me.columnqInvType = MyBase.Columns("qInvType")
            Me.columnqCshInvType = MyBase.Columns("qCshInvType")
            Me.columnqBndInvType = MyBase.Columns("qBndInvType")
            Me.columnqEqtInvType = MyBase.Columns("qEqtInvType")
            Me.columnEOYRolloverGraceMth = MyBase.Columns("EOYRolloverGraceMth")
            Me.columnCshAccruedValuation = MyBase.Columns("CshAccruedValuation")
            Me.columnPricingCurrency = MyBase.Columns("PricingCurrency")
            Me.columnAmortMethod = MyBase.Columns("AmortMethod")
            Me.columnAgentCode = MyBase.Columns("AgentCode")
            Me.columnLastMailDate = MyBase.Columns("LastMailDate")
            Me.columnMailFlag = MyBase.Columns("MailFlag")
            Me.columnWithdrawalFlag = MyBase.Columns("WithdrawalFlag")
            Me.columnPerfFeeFreq = MyBase.Columns("PerfFeeFreq")
            Me.columnPerfFeeRate = MyBase.Columns("PerfFeeRate")
            Me.columnBaseFundCode = MyBase.Columns("BaseFundCode")
            Me.columnBndAccIntCalc = MyBase.Columns("BndAccIntCalc")
            Me.columnCPAccIntCalc = MyBase.Columns("CPAccIntCalc")
            Me.columnLicenseAgent = MyBase.Columns("LicenseAgent")
            Me.columnValidFrom = MyBase.Columns("ValidFrom")
            Me.columnValidTo = MyBase.Columns("ValidTo")
            ' These assignments do not depend on one another, so their order has no effect. They
            ' follow the same 120-name sequence as the add array, which makes a missing or extra
            ' name easy to spot by comparing the two lists.
            Me.columnLastAccCloseDate = MyBase.Columns("LastAccCloseDate")
        End Sub

    End Class

End Class
End Namespace
