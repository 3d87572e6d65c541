' Provides the typed column accessors, row access, row creation, key lookup and cloning for the
' aaUTFSecurityPdf table inside the DsProUTFFo dataset. Each ...Column property returns a
' DataColumn field that InitVars fills by looking the column up by name in Me.Columns. Those
' properties therefore return Nothing until InitVars has run against a table whose columns already
' exist. The long AddaaUTFSecurityPdfRow overload packs its 58 arguments into an ItemArray by
' position, so the argument order has to follow column ordinal order. Clone depends on
' CreateInstance to build a table of this type, then calls InitVars so the copy's properties point
' at its own columns.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaUTFSecurityPdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaUTFSecurityPdfRow)
        
        ''' <summary>
        ''' Returns the cached columnTrustee field instead of searching Me.Columns on every call, so
        ''' it costs nothing but is Nothing until InitVars assigns it. Trustee is the 24th value
        ''' (array index 23) written by the long AddaaUTFSecurityPdfRow overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrustee
            End Get
        End Property
        
        ''' <summary>
        ''' qBankAccountCode is the 25th value (index 24) in the long Add overload's array. Like
        ''' every column property here, it reads a field that only InitVars sets.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccountCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBankAccountCode
            End Get
        End Property
        
        ''' <summary>
        ''' SettlementLag is passed as an Integer at index 25. It is a separate column from
        ''' CrSettlementLag, which sits at index 52.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettlementLagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettlementLag
            End Get
        End Property
        
        ''' <summary>
        ''' MinUTFSize is the 27th value (index 26). It begins a run of four Decimal arguments
        ''' (indexes 26 to 29) that includes MinAccBalance, MinInitInvAmt and MinAddInvAmt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinUTFSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinUTFSize
            End Get
        End Property
        
        ''' <summary>
        ''' MinAccBalance sits at index 27. Because its neighbours in the array are also Decimal,
        ''' swapping two of them would compile and silently store each amount in the wrong column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinAccBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinAccBalance
            End Get
        End Property
        
        ''' <summary>
        ''' MinInitInvAmt (index 28) and MinAddInvAmt (index 29) are adjacent Decimals, so their
        ''' order in the Add overload's array must match the column ordinals exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinInitInvAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinInitInvAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinAddInvAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinAddInvAmt
            End Get
        End Property
        
        ''' <summary>
        ''' StartDate is the 31st value (index 30) and opens a block of five Date arguments running
        ''' through FinancialYearEnd at index 34.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        
        ''' <summary>
        ''' InitialOfferPeriod is passed as a Date at index 31, not as a count or a span, so the
        ''' column receives a point in time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InitialOfferPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInitialOfferPeriod
            End Get
        End Property
        
        ''' <summary>
        ''' EndofIOP occupies index 32, between InitialOfferPeriod and MaturityDate. All three are
        ''' Dates, so a transposition would go unnoticed by the compiler.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EndofIOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndofIOP
            End Get
        End Property
        
        ''' <summary>
        ''' MaturityDate sits at index 33 of the Add overload's array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        ''' <summary>
        ''' FinancialYearEnd is the last of the five consecutive Dates (index 34). KeyInDate at
        ''' index 56 is the only other Date argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FinancialYearEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinancialYearEnd
            End Get
        End Property
        
        ''' <summary>
        ''' DistributionPolicy is a String at index 35, directly followed by InvestmentPolicy, also
        ''' a String, at index 36.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DistributionPolicyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistributionPolicy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InvestmentPolicyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvestmentPolicy
            End Get
        End Property
        
        ''' <summary>
        ''' TrailerFlag is the first of three consecutive Booleans (indexes 37 to 39, with
        ''' EPFApproved and EPFSchemeFlag), so their relative order in the array matters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrailerFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrailerFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EPFApprovedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEPFApproved
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EPFSchemeFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEPFSchemeFlag
            End Get
        End Property
        
        ''' <summary>
        ''' UpFrontCalcMethod is passed as an Integer at index 40, between the EPF flags and
        ''' qCompanyID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpFrontCalcMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpFrontCalcMethod
            End Get
        End Property
        
        ''' <summary>
        ''' qCompanyID is a String at index 41 of the long Add overload's array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCompanyID
            End Get
        End Property
        
        ''' <summary>
        ''' UTFClearBasis opens a second run of three Booleans (indexes 42 to 44, with UpfrontInCost
        ''' and ReInvWithCost).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UTFClearBasisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTFClearBasis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpfrontInCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpfrontInCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReInvWithCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReInvWithCost
            End Get
        End Property
        
        ''' <summary>
        ''' FXSource is an Integer at index 45, just before the MaxSettLagType and MaxSettLag pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FXSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFXSource
            End Get
        End Property
        
        ''' <summary>
        ''' MaxSettLagType is a String at index 46, while MaxSettLag at index 47 is an Integer.
        ''' Swapping them in the array would leave a string in a column typed for numbers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaxSettLagTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxSettLagType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaxSettLagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxSettLag
            End Get
        End Property
        
        ''' <summary>
        ''' PerfFeeRate (index 48) and HurdleRate (index 49) are both passed as Double, so a swap
        ''' between them would compile and store each rate in the other's column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PerfFeeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfFeeRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HurdleRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHurdleRate
            End Get
        End Property
        
        ''' <summary>
        ''' qUTFProcessGrpID is a String at index 50, followed by the PRSSchemeFlag Boolean at index
        ''' 51.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFProcessGrpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqUTFProcessGrpID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRSSchemeFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRSSchemeFlag
            End Get
        End Property
        
        ''' <summary>
        ''' CrSettlementLag is an Integer at index 52 and is independent of SettlementLag at index
        ''' 25.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrSettlementLagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrSettlementLag
            End Get
        End Property
        
        ''' <summary>
        ''' CoolingOffDay is an Integer at index 53, followed by AnnualExpRatio, a Double, at index
        ''' 54.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CoolingOffDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoolingOffDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AnnualExpRatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnnualExpRatio
            End Get
        End Property
        
        ''' <summary>
        ''' InternalFlag is the only Short argument in the long Add overload, sitting at index 55.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InternalFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInternalFlag
            End Get
        End Property
        
        ''' <summary>
        ''' KeyInDate is a Date at index 56, second to last in the array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' KeyInBy is the 58th and final value (index 57), so the array built in the Add overload
        ''' holds exactly 58 elements.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count. Rows marked Deleted stay in Rows until AcceptChanges, so they are
        ''' still counted. Browsable(false) keeps the property out of designer property grids.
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
        ''' Gives typed positional access to a row. Rows(index) throws IndexOutOfRangeException when
        ''' index is below zero or not less than Count, and the CType throws InvalidCastException if
        ''' the stored row is not an aaUTFSecurityPdfRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaUTFSecurityPdfRow
            Get
                Return CType(Me.Rows(index),aaUTFSecurityPdfRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Attaches a row the caller has already built and filled. A row belonging to another table
        ''' raises ArgumentException, and a value that breaks a key or unique constraint raises
        ''' ConstraintException, in which case the row is not added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaUTFSecurityPdfRow(ByVal row As aaUTFSecurityPdfRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call, returning the attached row. Every column
        ''' value must be supplied, and each argument lands in the column whose ordinal equals its
        ''' position in the parameter list, not the column with the matching name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaUTFSecurityPdfRow( _
                    ByVal qUTFLink As String,  _
                    ByVal AltUTFCode As String,  _
                    ByVal qCPCode As String,  _
                    ByVal MaxUnits As Decimal,  _
                    ByVal SwitchFlag As Boolean,  _
                    ByVal MinSwitchUnit As Decimal,  _
                    ByVal qSwitchGroup As String,  _
                    ByVal qUTFComCategory As String,  _
                    ByVal PriceRounding As Integer,  _
                    ByVal UnitRounding As Integer,  _
                    ByVal FeederManager As String,  _
                    ByVal FeederCom As Decimal,  _
                    ByVal FeederTrailerRate As Double,  _
                    ByVal MngFeeRate As Double,  _
                    ByVal RedeemMethod As Integer,  _
                    ByVal MinRedeemAmt As Decimal,  _
                    ByVal qUTFClassCode As String,  _
                    ByVal qUTFType As String,  _
                    ByVal qUTFStructure As String,  _
                    ByVal UTFUniverse As String,  _
                    ByVal Benchmark As String,  _
                    ByVal UTFTenure As Integer,  _
                    ByVal Manager As String,  _
                    ByVal Trustee As String,  _
                    ByVal qBankAccountCode As String,  _
                    ByVal SettlementLag As Integer,  _
                    ByVal MinUTFSize As Decimal,  _
                    ByVal MinAccBalance As Decimal,  _
                    ByVal MinInitInvAmt As Decimal,  _
                    ByVal MinAddInvAmt As Decimal,  _
                    ByVal StartDate As Date,  _
                    ByVal InitialOfferPeriod As Date,  _
                    ByVal EndofIOP As Date,  _
                    ByVal MaturityDate As Date,  _
                    ByVal FinancialYearEnd As Date,  _
                    ByVal DistributionPolicy As String,  _
                    ByVal InvestmentPolicy As String,  _
                    ByVal TrailerFlag As Boolean,  _
                    ByVal EPFApproved As Boolean,  _
                    ByVal EPFSchemeFlag As Boolean,  _
                    ByVal UpFrontCalcMethod As Integer,  _
                    ByVal qCompanyID As String,  _
                    ByVal UTFClearBasis As Boolean,  _
                    ByVal UpfrontInCost As Boolean,  _
                    ByVal ReInvWithCost As Boolean,  _
                    ByVal FXSource As Integer,  _
                    ByVal MaxSettLagType As String,  _
                    ByVal MaxSettLag As Integer,  _
                    ByVal PerfFeeRate As Double,  _
                    ByVal HurdleRate As Double,  _
                    ByVal qUTFProcessGrpID As String,  _
                    ByVal PRSSchemeFlag As Boolean,  _
                    ByVal CrSettlementLag As Integer,  _
                    ByVal CoolingOffDay As Integer,  _
                    ByVal AnnualExpRatio As Double,  _
                    ByVal InternalFlag As Short,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String) As aaUTFSecurityPdfRow
            ' NewRow creates a detached row carrying this table's schema and column defaults. It
            ' is not part of Rows until the Add below, and the CType fails with
            ' InvalidCastException if the new row is not an aaUTFSecurityPdfRow.
            Dim rowaaUTFSecurityPdfRow As aaUTFSecurityPdfRow = CType(Me.NewRow,aaUTFSecurityPdfRow)
            ' The array order is the contract with the column ordinals. For example, element 0
            ' (qUTFLink) goes to Columns(0) and element 23 (Trustee) goes to Columns(23). Adding,
            ' removing or reordering a column without updating this list shifts every later value.
            Dim columnValuesArray() As Object = New Object() {qUTFLink, AltUTFCode, qCPCode, MaxUnits, SwitchFlag, MinSwitchUnit, qSwitchGroup, qUTFComCategory, PriceRounding, UnitRounding, FeederManager, FeederCom, FeederTrailerRate, MngFeeRate, RedeemMethod, MinRedeemAmt, qUTFClassCode, qUTFType, qUTFStructure, UTFUniverse, Benchmark, UTFTenure, Manager, Trustee, qBankAccountCode, SettlementLag, MinUTFSize, MinAccBalance, MinInitInvAmt, MinAddInvAmt, StartDate, InitialOfferPeriod, EndofIOP, MaturityDate, FinancialYearEnd, DistributionPolicy, InvestmentPolicy, TrailerFlag, EPFApproved, EPFSchemeFlag, UpFrontCalcMethod, qCompanyID, UTFClearBasis, UpfrontInCost, ReInvWithCost, FXSource, MaxSettLagType, MaxSettLag, PerfFeeRate, HurdleRate, qUTFProcessGrpID, PRSSchemeFlag, CrSettlementLag, CoolingOffDay, AnnualExpRatio, InternalFlag, KeyInDate, KeyInBy}
            ' ItemArray assigns by position and converts each value to the column's DataType. An
            ' array longer than Columns.Count raises ArgumentException, and a value that cannot be
            ' converted also raises an exception before the row is attached.
            rowaaUTFSecurityPdfRow.ItemArray = columnValuesArray
            ' Constraints are checked here rather than at ItemArray. If the row duplicates an
            ' existing key, ConstraintException propagates and the caller receives no row.
            Me.Rows.Add(rowaaUTFSecurityPdfRow)
            ' The returned row is already in Rows with RowState Added, so later edits through it
            ' are tracked as part of the same pending insert.
            Return rowaaUTFSecurityPdfRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by primary key and returns Nothing when no row matches. Rows.Find raises
        ''' MissingPrimaryKeyException when the table has no primary key defined.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqUTFLink(ByVal qUTFLink As String) As aaUTFSecurityPdfRow
            ' Wraps the single argument in a one-element key array, so this lookup only works
            ' while the table's primary key has exactly one column. A multi-column key would make
            ' Find reject the array.
            Return CType(Me.Rows.Find(New Object() {qUTFLink}),aaUTFSecurityPdfRow)
        End Function
        
        ''' <summary>
        ''' Returns a new table with the same schema but no rows, typed as this table so callers can
        ''' cast the result back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the new instance through CreateInstance and copies columns and
            ' constraints, but not data, so the CType succeeds because CreateInstance returns this
            ' type.
            Dim cln As aaUTFSecurityPdfDataTable = CType(MyBase.Clone,aaUTFSecurityPdfDataTable)
            ' Rebinds the copy's column fields to the copy's own DataColumn objects. Without this
            ' step, the copy's column properties would not return the columns that actually belong
            ' to the copy.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this when it needs a fresh instance, for example inside Clone,
        ''' so that copies come back as aaUTFSecurityPdfDataTable rather than as plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaUTFSecurityPdfDataTable()
        End Function
        
        ''' <summary>
        ''' Caches each DataColumn in its field, feeding every ...Column property and giving fast
        ''' access without name lookups. It must run after the columns exist in Me.Columns, and
        ''' again on any new table instance such as a clone, because the fields belong to each
        ''' instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns(name) matches names case-insensitively and returns Nothing when no column
            ' has that name. A renamed or missing column therefore leaves its field Nothing rather
            ' than raising an error here.
            Me.columnqUTFLink = Me.Columns("qUTFLink")
            Me.columnAltUTFCode = Me.Columns("AltUTFCode")
            Me.columnqCPCode = Me.Columns("qCPCode")
            Me.columnMaxUnits = Me.Columns("MaxUnits")
            Me.columnSwitchFlag = Me.Columns("SwitchFlag")
            Me.columnMinSwitchUnit = Me.Columns("MinSwitchUnit")
            Me.columnqSwitchGroup = Me.Columns("qSwitchGroup")
            Me.columnqUTFComCategory = Me.Columns("qUTFComCategory")
            Me.columnPriceRounding = Me.Columns("PriceRounding")
            Me.columnUnitRounding = Me.Columns("UnitRounding")
            Me.columnFeederManager = Me.Columns("FeederManager")
            Me.columnFeederCom = Me.Columns("FeederCom")
            Me.columnFeederTrailerRate = Me.Columns("FeederTrailerRate")
            Me.columnMngFeeRate = Me.Columns("MngFeeRate")
            Me.columnRedeemMethod = Me.Columns("RedeemMethod")
            Me.columnMinRedeemAmt = Me.Columns("MinRedeemAmt")
            Me.columnqUTFClassCode = Me.Columns("qUTFClassCode")
            Me.columnqUTFType = Me.Columns("qUTFType")
            Me.columnqUTFStructure = Me.Columns("qUTFStructure")
            Me.columnUTFUniverse = Me.Columns("UTFUniverse")
            Me.columnBenchmark = Me.Columns("Benchmark")
            Me.columnUTFTenure = Me.Columns("UTFTenure")
            Me.columnManager = Me.Columns("Manager")
            Me.columnTrustee = Me.Columns("Trustee")
            Me.columnqBankAccountCode = Me.Columns("qBankAccountCode")
            Me.columnSettlementLag = Me.Columns("SettlementLag")
            Me.columnMinUTFSize = Me.Columns("MinUTFSize")
            Me.columnMinAccBalance = Me.Columns("MinAccBalance")
            Me.columnMinInitInvAmt = Me.Columns("MinInitInvAmt")
            Me.columnMinAddInvAmt = Me.Columns("MinAddInvAmt")
            Me.columnStartDate = Me.Columns("StartDate")
            Me.columnInitialOfferPeriod = Me.Columns("InitialOfferPeriod")
            Me.columnEndofIOP = Me.Columns("EndofIOP")
            Me.columnMaturityDate = Me.Columns("MaturityDate")
            Me.columnFinancialYearEnd = Me.Columns("FinancialYearEnd")
            Me.columnDistributionPolicy = Me.Columns("DistributionPolicy")
            Me.columnInvestmentPolicy = Me.Columns("InvestmentPolicy")
            Me.columnTrailerFlag = Me.Columns("TrailerFlag")
            Me.columnEPFApproved = Me.Columns("EPFApproved")
            Me.columnEPFSchemeFlag = Me.Columns("EPFSchemeFlag")
            Me.columnUpFrontCalcMethod = Me.Columns("UpFrontCalcMethod")
            Me.columnqCompanyID = Me.Columns("qCompanyID")
            Me.columnUTFClearBasis = Me.Columns("UTFClearBasis")
            Me.columnUpfrontInCost = Me.Columns("UpfrontInCost")
            Me.columnReInvWithCost = Me.Columns("ReInvWithCost")
            Me.columnFXSource = Me.Columns("FXSource")
            Me.columnMaxSettLagType = Me.Columns("MaxSettLagType")
            Me.columnMaxSettLag = Me.Columns("MaxSettLag")
            Me.columnPerfFeeRate = Me.Columns("PerfFeeRate")
            Me.columnHurdleRate = Me.Columns("HurdleRate")
            Me.columnqUTFProcessGrpID = Me.Columns("qUTFProcessGrpID")
            Me.columnPRSSchemeFlag = Me.Columns("PRSSchemeFlag")
            Me.columnCrSettlementLag = Me.Columns("CrSettlementLag")
            Me.columnCoolingOffDay = Me.Columns("CoolingOffDay")
            Me.columnAnnualExpRatio = Me.Columns("AnnualExpRatio")
            Me.columnInternalFlag = Me.Columns("InternalFlag")
            Me.columnKeyInDate = Me.Columns("KeyInDate")
            ' KeyInBy is the last of the 58 lookups, matching the 58 values packed into the long
            ' Add overload's array.
            Me.columnKeyInBy = Me.Columns("KeyInBy")
        End Sub
        
    End Class
    
End Class
End Namespace
