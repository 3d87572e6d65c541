' Defines two strongly typed tables nested in the DsProUTFFo dataset. Each one puts typed column
' fields, typed row creation and typed row events on top of the standard DataTable machinery. In
' aaUTFSecurityPdfDataTable, InitClass builds 58 columns and their constraints, and InitVars
' re-attaches the column fields by name after a clone. CreateInstance, NewRowFromBuilder and
' GetRowType make every table copy and every row created through the base class use the typed
' classes. Each base row notification is passed on first and then re-raised as the matching typed
' event. GetTypedTableSchema supplies the table's XML schema type and adds the dataset schema to
' the caller's schema set unless its scan finds a matching copy already there, while
' sp_GetCommisionChargesRateDataTable holds fifteen column fields, sets its table name in its
' constructor and declares the same four typed events.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Xml
Imports System.Xml.Schema

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits DataSet
    
    Partial Public Class aaUTFSecurityPdfDataTable
        Inherits TypedTableBase(Of aaUTFSecurityPdfRow)
        
        ''' <summary>
        ''' Looks up a row by qUTFLink through the table's primary key, which InitClass sets to
        ''' qUTFLink through Constraint1. When no row matches, Find returns Nothing and the CType
        ''' keeps it Nothing, so callers must test the result before use. Whether "abc" finds a row
        ''' keyed "ABC" depends on the table's CaseSensitive setting.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqUTFLink(ByVal qUTFLink As String) As aaUTFSecurityPdfRow
            Return CType(Me.Rows.Find(New Object() {qUTFLink}),aaUTFSecurityPdfRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into an object obtained from CreateInstance. InitVars
        ''' then repoints every typed column field at the copy's own columns, looked up by name, so
        ''' the typed accessors of the clone read the clone's columns and not those of the source
        ''' table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As aaUTFSecurityPdfDataTable = CType(MyBase.Clone,aaUTFSecurityPdfDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base operations such as Clone call this to get an object of the derived type. If it
        ''' returned a plain DataTable, the CType in Clone would throw InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New aaUTFSecurityPdfDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each column field to the column of the same name already in the Columns
        ''' collection. The names must match the ones InitClass uses exactly, because Columns with
        ''' an unknown name returns Nothing and leaves the field Nothing. It is Friend, so code
        ''' elsewhere in the assembly can call it as well as Clone.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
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
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqUTFLink = New DataColumn("qUTFLink", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFLink)
            Me.columnAltUTFCode = New DataColumn("AltUTFCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltUTFCode)
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnMaxUnits = New DataColumn("MaxUnits", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxUnits)
            Me.columnSwitchFlag = New DataColumn("SwitchFlag", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSwitchFlag)
            Me.columnMinSwitchUnit = New DataColumn("MinSwitchUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinSwitchUnit)
            Me.columnqSwitchGroup = New DataColumn("qSwitchGroup", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqSwitchGroup)
            Me.columnqUTFComCategory = New DataColumn("qUTFComCategory", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFComCategory)
            Me.columnPriceRounding = New DataColumn("PriceRounding", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceRounding)
            Me.columnUnitRounding = New DataColumn("UnitRounding", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitRounding)
            Me.columnFeederManager = New DataColumn("FeederManager", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeederManager)
            Me.columnFeederCom = New DataColumn("FeederCom", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeederCom)
            Me.columnFeederTrailerRate = New DataColumn("FeederTrailerRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeederTrailerRate)
            Me.columnMngFeeRate = New DataColumn("MngFeeRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeeRate)
            Me.columnRedeemMethod = New DataColumn("RedeemMethod", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedeemMethod)
            Me.columnMinRedeemAmt = New DataColumn("MinRedeemAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinRedeemAmt)
            Me.columnqUTFClassCode = New DataColumn("qUTFClassCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFClassCode)
            Me.columnqUTFType = New DataColumn("qUTFType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFType)
            Me.columnqUTFStructure = New DataColumn("qUTFStructure", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFStructure)
            Me.columnUTFUniverse = New DataColumn("UTFUniverse", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFUniverse)
            Me.columnBenchmark = New DataColumn("Benchmark", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBenchmark)
            Me.columnUTFTenure = New DataColumn("UTFTenure", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFTenure)
            Me.columnManager = New DataColumn("Manager", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManager)
            Me.columnTrustee = New DataColumn("Trustee", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrustee)
            Me.columnqBankAccountCode = New DataColumn("qBankAccountCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBankAccountCode)
            Me.columnSettlementLag = New DataColumn("SettlementLag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettlementLag)
            Me.columnMinUTFSize = New DataColumn("MinUTFSize", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinUTFSize)
            Me.columnMinAccBalance = New DataColumn("MinAccBalance", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinAccBalance)
            Me.columnMinInitInvAmt = New DataColumn("MinInitInvAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinInitInvAmt)
            Me.columnMinAddInvAmt = New DataColumn("MinAddInvAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinAddInvAmt)
            Me.columnStartDate = New DataColumn("StartDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnInitialOfferPeriod = New DataColumn("InitialOfferPeriod", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInitialOfferPeriod)
            Me.columnEndofIOP = New DataColumn("EndofIOP", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndofIOP)
            Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnFinancialYearEnd = New DataColumn("FinancialYearEnd", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinancialYearEnd)
            Me.columnDistributionPolicy = New DataColumn("DistributionPolicy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistributionPolicy)
            Me.columnInvestmentPolicy = New DataColumn("InvestmentPolicy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvestmentPolicy)
            Me.columnTrailerFlag = New DataColumn("TrailerFlag", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrailerFlag)
            Me.columnEPFApproved = New DataColumn("EPFApproved", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPFApproved)
            Me.columnEPFSchemeFlag = New DataColumn("EPFSchemeFlag", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPFSchemeFlag)
            Me.columnUpFrontCalcMethod = New DataColumn("UpFrontCalcMethod", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpFrontCalcMethod)
            Me.columnqCompanyID = New DataColumn("qCompanyID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCompanyID)
            Me.columnUTFClearBasis = New DataColumn("UTFClearBasis", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFClearBasis)
            Me.columnUpfrontInCost = New DataColumn("UpfrontInCost", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontInCost)
            Me.columnReInvWithCost = New DataColumn("ReInvWithCost", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReInvWithCost)
            Me.columnFXSource = New DataColumn("FXSource", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXSource)
            Me.columnMaxSettLagType = New DataColumn("MaxSettLagType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSettLagType)
            Me.columnMaxSettLag = New DataColumn("MaxSettLag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSettLag)
            Me.columnPerfFeeRate = New DataColumn("PerfFeeRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeRate)
            Me.columnHurdleRate = New DataColumn("HurdleRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHurdleRate)
            Me.columnqUTFProcessGrpID = New DataColumn("qUTFProcessGrpID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFProcessGrpID)
            Me.columnPRSSchemeFlag = New DataColumn("PRSSchemeFlag", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRSSchemeFlag)
            Me.columnCrSettlementLag = New DataColumn("CrSettlementLag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrSettlementLag)
            Me.columnCoolingOffDay = New DataColumn("CoolingOffDay", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoolingOffDay)
            Me.columnAnnualExpRatio = New DataColumn("AnnualExpRatio", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnualExpRatio)
            Me.columnInternalFlag = New DataColumn("InternalFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternalFlag)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' Passing True makes Constraint1 a primary-key constraint, so it also sets the table's
            ' PrimaryKey to qUTFLink, and FindByqUTFLink depends on that. Adding a row whose
            ' qUTFLink equals an existing row's value raises ConstraintException. The next two
            ' lines state the same rules on the column itself.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqUTFLink}, true))
            ' Every column configured below disallows DBNull, and none has a default value. A row
            ' from NewaaUTFSecurityPdfRow therefore needs all 58 values assigned before it goes
            ' into Rows, and any value left unset makes the add fail with NoNullAllowedException.
            Me.columnqUTFLink.AllowDBNull = false
            Me.columnqUTFLink.Unique = true
            ' MaxLength limits a String column: assigning a longer value raises ArgumentException.
            ' For example, a 51-character qUTFLink is rejected while a 50-character one is
            ' accepted.
            Me.columnqUTFLink.MaxLength = 50
            Me.columnAltUTFCode.AllowDBNull = false
            Me.columnAltUTFCode.MaxLength = 15
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 15
            Me.columnMaxUnits.AllowDBNull = false
            Me.columnSwitchFlag.AllowDBNull = false
            Me.columnMinSwitchUnit.AllowDBNull = false
            Me.columnqSwitchGroup.AllowDBNull = false
            Me.columnqSwitchGroup.MaxLength = 15
            Me.columnqUTFComCategory.AllowDBNull = false
            Me.columnqUTFComCategory.MaxLength = 15
            Me.columnPriceRounding.AllowDBNull = false
            Me.columnUnitRounding.AllowDBNull = false
            Me.columnFeederManager.AllowDBNull = false
            Me.columnFeederManager.MaxLength = 20
            Me.columnFeederCom.AllowDBNull = false
            Me.columnFeederTrailerRate.AllowDBNull = false
            Me.columnMngFeeRate.AllowDBNull = false
            Me.columnRedeemMethod.AllowDBNull = false
            Me.columnMinRedeemAmt.AllowDBNull = false
            Me.columnqUTFClassCode.AllowDBNull = false
            Me.columnqUTFClassCode.MaxLength = 5
            Me.columnqUTFType.AllowDBNull = false
            ' qUTFType and qUTFStructure each hold at most one character, so "A" is accepted and
            ' "AB" is rejected on assignment.
            Me.columnqUTFType.MaxLength = 1
            Me.columnqUTFStructure.AllowDBNull = false
            Me.columnqUTFStructure.MaxLength = 1
            Me.columnUTFUniverse.AllowDBNull = false
            Me.columnUTFUniverse.MaxLength = 15
            Me.columnBenchmark.AllowDBNull = false
            Me.columnBenchmark.MaxLength = 15
            Me.columnUTFTenure.AllowDBNull = false
            Me.columnManager.AllowDBNull = false
            Me.columnManager.MaxLength = 20
            Me.columnTrustee.AllowDBNull = false
            Me.columnTrustee.MaxLength = 20
            Me.columnqBankAccountCode.AllowDBNull = false
            Me.columnqBankAccountCode.MaxLength = 20
            Me.columnSettlementLag.AllowDBNull = false
            Me.columnMinUTFSize.AllowDBNull = false
            Me.columnMinAccBalance.AllowDBNull = false
            Me.columnMinInitInvAmt.AllowDBNull = false
            Me.columnMinAddInvAmt.AllowDBNull = false
            Me.columnStartDate.AllowDBNull = false
            Me.columnInitialOfferPeriod.AllowDBNull = false
            Me.columnEndofIOP.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnFinancialYearEnd.AllowDBNull = false
            Me.columnDistributionPolicy.AllowDBNull = false
            Me.columnDistributionPolicy.MaxLength = 50
            Me.columnInvestmentPolicy.AllowDBNull = false
            Me.columnInvestmentPolicy.MaxLength = 50
            Me.columnTrailerFlag.AllowDBNull = false
            Me.columnEPFApproved.AllowDBNull = false
            Me.columnEPFSchemeFlag.AllowDBNull = false
            Me.columnUpFrontCalcMethod.AllowDBNull = false
            Me.columnqCompanyID.AllowDBNull = false
            Me.columnqCompanyID.MaxLength = 5
            Me.columnUTFClearBasis.AllowDBNull = false
            Me.columnUpfrontInCost.AllowDBNull = false
            Me.columnReInvWithCost.AllowDBNull = false
            Me.columnFXSource.AllowDBNull = false
            ' MaxSettLagType is a five-character String code, while MaxSettLag next to it is an
            ' Integer. The two are separate columns and nothing here ties their values together.
            Me.columnMaxSettLagType.AllowDBNull = false
            Me.columnMaxSettLagType.MaxLength = 5
            Me.columnMaxSettLag.AllowDBNull = false
            Me.columnPerfFeeRate.AllowDBNull = false
            Me.columnHurdleRate.AllowDBNull = false
            Me.columnqUTFProcessGrpID.AllowDBNull = false
            Me.columnqUTFProcessGrpID.MaxLength = 15
            Me.columnPRSSchemeFlag.AllowDBNull = false
            Me.columnCrSettlementLag.AllowDBNull = false
            Me.columnCoolingOffDay.AllowDBNull = false
            Me.columnAnnualExpRatio.AllowDBNull = false
            Me.columnInternalFlag.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaUTFSecurityPdfRow() As aaUTFSecurityPdfRow
            Return CType(Me.NewRow,aaUTFSecurityPdfRow)
        End Function
        
        ''' <summary>
        ''' The base class calls this for each row it creates, including rows created while data is
        ''' loaded. That is why every row in the table can be cast to aaUTFSecurityPdfRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New aaUTFSecurityPdfRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class the row type to use when it builds typed row arrays, so those
        ''' arrays hold aaUTFSecurityPdfRow elements.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(aaUTFSecurityPdfRow)
        End Function
        
        ''' <summary>
        ''' Calls the base first, so the standard RowChanged handlers run before the typed ones. The
        ''' cast of e.Row holds because NewRowFromBuilder creates every row, and e.Action, such as
        ''' Add, Change or Commit, is passed on unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent aaUTFSecurityPdfRowChanged(Me, New aaUTFSecurityPdfRowChangeEvent(CType(e.Row,aaUTFSecurityPdfRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before the change is applied. An exception thrown by a typed handler propagates out
        ''' of the edit that triggered it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent aaUTFSecurityPdfRowChanging(Me, New aaUTFSecurityPdfRowChangeEvent(CType(e.Row,aaUTFSecurityPdfRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' By the time this runs, the row is in the Deleted state, so handlers cannot read its
        ''' current values. Reading them raises DeletedRowInaccessibleException, and handlers must
        ''' ask for the Original version instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent aaUTFSecurityPdfRowDeleted(Me, New aaUTFSecurityPdfRowChangeEvent(CType(e.Row,aaUTFSecurityPdfRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before the deletion takes effect, while the row's values are still readable, so
        ''' handlers that need the values should use this event and not the Deleted one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent aaUTFSecurityPdfRowDeleting(Me, New aaUTFSecurityPdfRowChangeEvent(CType(e.Row,aaUTFSecurityPdfRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the change at once, so the row disappears
        ''' instead of staying as a Deleted row. A data adapter update will not see it as a
        ''' deletion. To have the database row removed, call Delete on the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaUTFSecurityPdfRow(ByVal row As aaUTFSecurityPdfRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that represents this table for serialization. The content is
        ''' a sequence of two wildcards, and two fixed attributes identify the dataset namespace and
        ''' the table type. The dataset's own schema is added to xs unless a matching copy is found
        ''' there.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' This dataset instance exists only so its Namespace and its schema can be read.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            ' The first wildcard admits from zero to an unbounded number of elements from the XML
            ' Schema namespace, since a MaxOccurs of Decimal.MaxValue means unbounded. Lax
            ' processing validates them only where a declaration is known.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one element from the diffgram namespace,
            ' because MinOccurs is 1 and MaxOccurs keeps its default of 1.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes record the dataset namespace and the table type name, so a reader
            ' of the schema can match the payload to this table class.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaUTFSecurityPdfDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The check covers only schemas already registered in xs under the same target
            ' namespace as the dataset schema. If none is registered, the code skips straight to
            ' adding it.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' Serializes the dataset schema once into s1. Each registered candidate is
                    ' then written into s2 and compared with it.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' SetLength(0) empties s2 and also pulls its position back to 0. Without
                        ' it, bytes from a longer earlier candidate would remain and distort the
                        ' comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Two serialized schemas of different lengths cannot be identical, so the
                        ' byte scan runs only on equal lengths. For example, an s1 of 1200 bytes
                        ' skips a candidate of 1180 bytes without reading it.
                        If (s1.Length = s2.Length) Then
                            ' Write leaves both streams positioned at their ends, so both are
                            ' rewound before reading.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per pass and stops when s1 reaches
                            ' its end or a pair of bytes differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts the candidate as the same schema. The
                            ' method then returns without adding, so the schema is not registered
                            ' in xs a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Runs when xs has no schema under the target namespace or the scan found no match,
            ' and registers the dataset schema before returning the type.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GetCommisionChargesRateDataTable
        Inherits TypedTableBase(Of sp_GetCommisionChargesRateRow)
        
        ''' <summary>
        ''' Each field holds one column of this table, so typed code can reach a column directly and
        ''' not through a lookup by name.
        ''' </summary>
        Private columnUpfrontAmount As DataColumn
        
        Private columnUpfrontRate As DataColumn
        
        Private columnCommAmount As DataColumn
        
        Private columnCommRate As DataColumn
        
        Private columnChargeCode As DataColumn
        
        Private columnCpgUpfrontAmt As DataColumn
        
        Private columnCpfUpfrontRate As DataColumn
        
        Private columnCpgCommAmt As DataColumn
        
        Private columnCpgCommRate As DataColumn
        
        Private columnRedeemRate As DataColumn
        
        Private columnRedeemFeeAmt As DataColumn
        
        Private columnSwitchFee As DataColumn
        
        ''' <summary>
        ''' columnsErrMsg is declared like the other fourteen fields, and nothing in this class
        ''' treats it differently.
        ''' </summary>
        Private columnsErrMsg As DataColumn
        
        Private columnUpfrontTax As DataColumn
        
        Private columnCommTax As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' Sets the table name first, then wraps InitClass in BeginInit and EndInit, so the
            ' base class defers its initialization work until the columns are in place.
            MyBase.New
            ' The table name is what the dataset's Tables collection and XML serialization use to
            ' identify this table.
            Me.TableName = "sp_GetCommisionChargesRate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The four events come in pairs: the Changing and Deleting events run before an edit or
        ''' deletion takes effect, and the Changed and Deleted events run after. Subscribers receive
        ''' handlers typed for sp_GetCommisionChargesRate rows instead of plain DataRow arguments.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetCommisionChargesRateRowChanging As sp_GetCommisionChargesRateRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetCommisionChargesRateRowChanged As sp_GetCommisionChargesRateRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetCommisionChargesRateRowDeleting As sp_GetCommisionChargesRateRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetCommisionChargesRateRowDeleted As sp_GetCommisionChargesRateRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
