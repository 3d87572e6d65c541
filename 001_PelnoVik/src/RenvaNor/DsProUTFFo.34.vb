' Holds one typed table of rows keyed by a single string, qUTFLink, inside a typed DataSet. The
' table exposes its columns as typed properties, adds rows either as ready-made row objects or
' from 58 separate values, looks rows up by key, and produces typed copies of its schema. InitVars
' is the shared step: it binds every cached column field to this table's columns by name, and
' every column accessor only returns what InitVars last stored. Clone depends on CreateInstance to
' get a copy of the derived type before it rebinds that copy's fields. With Option Strict Off,
' implicit narrowing and late binding compile, so the explicit CType casts below are what pin the
' result to the typed row and table.
Option Strict Off
Option Explicit On

Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaUTFSecurityPdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaUTFSecurityPdfRow)
        
        ''' <summary>
        ''' Returns the field that InitVars filled for this table instance. The field stays Nothing
        ''' until InitVars runs, or if no column has that name, so callers reading it early get
        ''' Nothing rather than an error. All the column accessors below follow this same pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrustee
            End Get
        End Property
        
        ''' <summary>
        ''' AddaaUTFSecurityPdfRow passes this column's value as a String in position 25 of its
        ''' value array, right after Trustee in position 24.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccountCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBankAccountCode
            End Get
        End Property
        
        ''' <summary>
        ''' In the positional insert this column takes the Integer in position 26. CrSettlementLag
        ''' in position 53 is a separate Integer column, so the two values must not be swapped.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettlementLagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettlementLag
            End Get
        End Property
        
        ''' <summary>
        ''' First of four consecutive Decimal values in the insert array (positions 27 to 30:
        ''' MinUTFSize, MinAccBalance, MinInitInvAmt, MinAddInvAmt). Reordering these parameters
        ''' would silently put amounts in the wrong column, because the types are identical.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinUTFSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinUTFSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinAccBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinAccBalance
            End Get
        End Property
        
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
        ''' First of five consecutive Date values in the insert array (positions 31 to 35, StartDate
        ''' through FinancialYearEnd). Because all five are Dates, a mismatch in order would not
        ''' raise a type error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InitialOfferPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInitialOfferPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EndofIOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndofIOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FinancialYearEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinancialYearEnd
            End Get
        End Property
        
        ''' <summary>
        ''' DistributionPolicy and InvestmentPolicy are Strings at positions 36 and 37 of the insert
        ''' array, between the Date block and the Boolean block.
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
        ''' TrailerFlag, EPFApproved and EPFSchemeFlag are three adjacent Booleans at positions 38
        ''' to 40 of the insert array, so their order matters just as much as for the Date block.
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
        ''' Takes the Integer at position 41 of the insert array. That position is immediately
        ''' followed by the String qCompanyID at 42.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpFrontCalcMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpFrontCalcMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCompanyID
            End Get
        End Property
        
        ''' <summary>
        ''' UTFClearBasis, UpfrontInCost and ReInvWithCost are Booleans at positions 43 to 45 of the
        ''' insert array.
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
        ''' FXSource is the Integer at position 46 of the insert array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FXSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFXSource
            End Get
        End Property
        
        ''' <summary>
        ''' MaxSettLagType is a String at position 47, and it is paired with the Integer MaxSettLag
        ''' at position 48.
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
        ''' PerfFeeRate and HurdleRate are Doubles at positions 49 and 50, unlike the Decimal amount
        ''' columns. Values read from them carry binary floating-point precision.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFProcessGrpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqUTFProcessGrpID
            End Get
        End Property
        
        ''' <summary>
        ''' PRSSchemeFlag is the Boolean at position 52, after the String qUTFProcessGrpID at 51.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRSSchemeFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRSSchemeFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrSettlementLagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrSettlementLag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CoolingOffDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoolingOffDay
            End Get
        End Property
        
        ''' <summary>
        ''' AnnualExpRatio is a Double at position 55, like MngFeeRate and FeederTrailerRate earlier
        ''' in the array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AnnualExpRatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnnualExpRatio
            End Get
        End Property
        
        ''' <summary>
        ''' InternalFlag is the only Short parameter of the insert method, at position 56. An
        ''' Integer argument passed there must fit the Short range, or the conversion fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InternalFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInternalFlag
            End Get
        End Property
        
        ''' <summary>
        ''' KeyInDate and KeyInBy are the last two values of the insert array, at positions 57 and
        ''' 58.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Gives the same number as Rows.Count. Browsable(false) keeps it out of designer property
        ''' grids.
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
        ''' Indexes Rows by position, so an index outside 0 to Count-1 throws. The CType cast
        ''' assumes every stored row is the typed row class, which holds for rows created through
        ''' this table's NewRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaUTFSecurityPdfRow
            Get
                Return CType(Me.Rows(index),aaUTFSecurityPdfRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Attaches an already-built row. Rows.Add throws if the row belongs to another table or
        ''' breaks a constraint, for example a duplicate key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaUTFSecurityPdfRow(ByVal row As aaUTFSecurityPdfRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and attaches a row from one argument per column. Arguments are matched to columns
        ''' by position, not by name, so their order must follow the table's column order exactly.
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
            ' NewRow creates a detached row of this table's schema, holding column defaults. The
            ' cast works because this table produces the typed row class.
            Dim rowaaUTFSecurityPdfRow As aaUTFSecurityPdfRow = CType(Me.NewRow,aaUTFSecurityPdfRow)
            ' The array has 58 elements, one per column bound in InitVars. Element i goes to
            ' column i. For example, a MaturityDate argument in element 33 lands in whichever
            ' column sits at index 33.
            Dim columnValuesArray() As Object = New Object() {qUTFLink, AltUTFCode, qCPCode, MaxUnits, SwitchFlag, MinSwitchUnit, qSwitchGroup, qUTFComCategory, PriceRounding, UnitRounding, FeederManager, FeederCom, FeederTrailerRate, MngFeeRate, RedeemMethod, MinRedeemAmt, qUTFClassCode, qUTFType, qUTFStructure, UTFUniverse, Benchmark, UTFTenure, Manager, Trustee, qBankAccountCode, SettlementLag, MinUTFSize, MinAccBalance, MinInitInvAmt, MinAddInvAmt, StartDate, InitialOfferPeriod, EndofIOP, MaturityDate, FinancialYearEnd, DistributionPolicy, InvestmentPolicy, TrailerFlag, EPFApproved, EPFSchemeFlag, UpFrontCalcMethod, qCompanyID, UTFClearBasis, UpfrontInCost, ReInvWithCost, FXSource, MaxSettLagType, MaxSettLag, PerfFeeRate, HurdleRate, qUTFProcessGrpID, PRSSchemeFlag, CrSettlementLag, CoolingOffDay, AnnualExpRatio, InternalFlag, KeyInDate, KeyInBy}
            ' Assigning ItemArray converts each element to its column's type. A value the column
            ' cannot hold throws here, before the row is added, so the table is left unchanged.
            rowaaUTFSecurityPdfRow.ItemArray = columnValuesArray
            ' The row only joins the table at this point. Key or other constraint failures surface
            ' here, and the row is then not returned.
            Me.Rows.Add(rowaaUTFSecurityPdfRow)
            Return rowaaUTFSecurityPdfRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches by the table's primary key using a one-element key array, so the key
        ''' must be a single column compared against qUTFLink. It returns Nothing when no row
        ''' matches, and throws if the table has no primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqUTFLink(ByVal qUTFLink As String) As aaUTFSecurityPdfRow
            Return CType(Me.Rows.Find(New Object() {qUTFLink}),aaUTFSecurityPdfRow)
        End Function
        
        ''' <summary>
        ''' Copies the schema only, not the rows, and returns it typed as this table class so the
        ''' copy's column accessors work.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds its copy through CreateInstance, which is why this cast to the
            ' derived type succeeds.
            Dim cln As aaUTFSecurityPdfDataTable = CType(MyBase.Clone,aaUTFSecurityPdfDataTable)
            ' Rebinds the copy's cached column fields to the copy's own columns. Without this, the
            ' accessors on the clone would not refer to the clone's own columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Supplies the derived type whenever the base class needs a new empty instance, as in
        ''' Clone. Returning a plain DataTable here would make the cast in Clone fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaUTFSecurityPdfDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up every cached column field by name in the base Columns collection. Columns(name)
        ''' returns Nothing for an unknown name, so a renamed column leaves its field Nothing
        ''' without raising an error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Binding here is by name, while the insert method assigns values by position. If the
            ' column order changes, these fields stay correct, but the insert array in
            ' AddaaUTFSecurityPdfRow must be reordered to match.
            Me.columnqUTFLink = MyBase.Columns("qUTFLink")
            Me.columnAltUTFCode = MyBase.Columns("AltUTFCode")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnMaxUnits = MyBase.Columns("MaxUnits")
            Me.columnSwitchFlag = MyBase.Columns("SwitchFlag")
            Me.columnMinSwitchUnit = MyBase.Columns("MinSwitchUnit")
            Me.columnqSwitchGroup = MyBase.Columns("qSwitchGroup")
            Me.columnqUTFComCategory = MyBase.Columns("qUTFComCategory")
            Me.columnPriceRounding = MyBase.Columns("PriceRounding")
            Me.columnUnitRounding = MyBase.Columns("UnitRounding")
            Me.columnFeederManager = MyBase.Columns("FeederManager")
            Me.columnFeederCom = MyBase.Columns("FeederCom")
            Me.columnFeederTrailerRate = MyBase.Columns("FeederTrailerRate")
            Me.columnMngFeeRate = MyBase.Columns("MngFeeRate")
            Me.columnRedeemMethod = MyBase.Columns("RedeemMethod")
            Me.columnMinRedeemAmt = MyBase.Columns("MinRedeemAmt")
            Me.columnqUTFClassCode = MyBase.Columns("qUTFClassCode")
            Me.columnqUTFType = MyBase.Columns("qUTFType")
            Me.columnqUTFStructure = MyBase.Columns("qUTFStructure")
            Me.columnUTFUniverse = MyBase.Columns("UTFUniverse")
            Me.columnBenchmark = MyBase.Columns("Benchmark")
            Me.columnUTFTenure = MyBase.Columns("UTFTenure")
            Me.columnManager = MyBase.Columns("Manager")
            Me.columnTrustee = MyBase.Columns("Trustee")
            Me.columnqBankAccountCode = MyBase.Columns("qBankAccountCode")
            Me.columnSettlementLag = MyBase.Columns("SettlementLag")
            Me.columnMinUTFSize = MyBase.Columns("MinUTFSize")
            Me.columnMinAccBalance = MyBase.Columns("MinAccBalance")
            Me.columnMinInitInvAmt = MyBase.Columns("MinInitInvAmt")
            Me.columnMinAddInvAmt = MyBase.Columns("MinAddInvAmt")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnInitialOfferPeriod = MyBase.Columns("InitialOfferPeriod")
            Me.columnEndofIOP = MyBase.Columns("EndofIOP")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnFinancialYearEnd = MyBase.Columns("FinancialYearEnd")
            Me.columnDistributionPolicy = MyBase.Columns("DistributionPolicy")
            Me.columnInvestmentPolicy = MyBase.Columns("InvestmentPolicy")
            Me.columnTrailerFlag = MyBase.Columns("TrailerFlag")
            Me.columnEPFApproved = MyBase.Columns("EPFApproved")
            Me.columnEPFSchemeFlag = MyBase.Columns("EPFSchemeFlag")
            Me.columnUpFrontCalcMethod = MyBase.Columns("UpFrontCalcMethod")
            Me.columnqCompanyID = MyBase.Columns("qCompanyID")
            Me.columnUTFClearBasis = MyBase.Columns("UTFClearBasis")
            Me.columnUpfrontInCost = MyBase.Columns("UpfrontInCost")
            Me.columnReInvWithCost = MyBase.Columns("ReInvWithCost")
            Me.columnFXSource = MyBase.Columns("FXSource")
            Me.columnMaxSettLagType = MyBase.Columns("MaxSettLagType")
            Me.columnMaxSettLag = MyBase.Columns("MaxSettLag")
            Me.columnPerfFeeRate = MyBase.Columns("PerfFeeRate")
            Me.columnHurdleRate = MyBase.Columns("HurdleRate")
            Me.columnqUTFProcessGrpID = MyBase.Columns("qUTFProcessGrpID")
            Me.columnPRSSchemeFlag = MyBase.Columns("PRSSchemeFlag")
            Me.columnCrSettlementLag = MyBase.Columns("CrSettlementLag")
            Me.columnCoolingOffDay = MyBase.Columns("CoolingOffDay")
            Me.columnAnnualExpRatio = MyBase.Columns("AnnualExpRatio")
            Me.columnInternalFlag = MyBase.Columns("InternalFlag")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            ' KeyInBy is the 58th and last binding, matching the final element of the insert
            ' array.
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
    End Class
    
End Class
End Namespace
