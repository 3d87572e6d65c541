Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaUTFSecurityPdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaUTFSecurityPdfRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqUTFLink = New Global.System.Data.DataColumn("qUTFLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFLink)
            Me.columnAltUTFCode = New Global.System.Data.DataColumn("AltUTFCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltUTFCode)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnMaxUnits = New Global.System.Data.DataColumn("MaxUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxUnits)
            Me.columnSwitchFlag = New Global.System.Data.DataColumn("SwitchFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSwitchFlag)
            Me.columnMinSwitchUnit = New Global.System.Data.DataColumn("MinSwitchUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinSwitchUnit)
            Me.columnqSwitchGroup = New Global.System.Data.DataColumn("qSwitchGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqSwitchGroup)
            Me.columnqUTFComCategory = New Global.System.Data.DataColumn("qUTFComCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFComCategory)
            Me.columnPriceRounding = New Global.System.Data.DataColumn("PriceRounding", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceRounding)
            Me.columnUnitRounding = New Global.System.Data.DataColumn("UnitRounding", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitRounding)
            Me.columnFeederManager = New Global.System.Data.DataColumn("FeederManager", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeederManager)
            Me.columnFeederCom = New Global.System.Data.DataColumn("FeederCom", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeederCom)
            Me.columnFeederTrailerRate = New Global.System.Data.DataColumn("FeederTrailerRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeederTrailerRate)
            Me.columnMngFeeRate = New Global.System.Data.DataColumn("MngFeeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeeRate)
            Me.columnRedeemMethod = New Global.System.Data.DataColumn("RedeemMethod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedeemMethod)
            Me.columnMinRedeemAmt = New Global.System.Data.DataColumn("MinRedeemAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinRedeemAmt)
            Me.columnqUTFClassCode = New Global.System.Data.DataColumn("qUTFClassCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFClassCode)
            Me.columnqUTFType = New Global.System.Data.DataColumn("qUTFType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFType)
            Me.columnqUTFStructure = New Global.System.Data.DataColumn("qUTFStructure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFStructure)
            Me.columnUTFUniverse = New Global.System.Data.DataColumn("UTFUniverse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFUniverse)
            Me.columnBenchmark = New Global.System.Data.DataColumn("Benchmark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBenchmark)
            Me.columnUTFTenure = New Global.System.Data.DataColumn("UTFTenure", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFTenure)
            Me.columnManager = New Global.System.Data.DataColumn("Manager", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManager)
            Me.columnTrustee = New Global.System.Data.DataColumn("Trustee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrustee)
            Me.columnqBankAccountCode = New Global.System.Data.DataColumn("qBankAccountCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBankAccountCode)
            Me.columnSettlementLag = New Global.System.Data.DataColumn("SettlementLag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettlementLag)
            Me.columnMinUTFSize = New Global.System.Data.DataColumn("MinUTFSize", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinUTFSize)
            Me.columnMinAccBalance = New Global.System.Data.DataColumn("MinAccBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinAccBalance)
            Me.columnMinInitInvAmt = New Global.System.Data.DataColumn("MinInitInvAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinInitInvAmt)
            Me.columnMinAddInvAmt = New Global.System.Data.DataColumn("MinAddInvAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinAddInvAmt)
            Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnInitialOfferPeriod = New Global.System.Data.DataColumn("InitialOfferPeriod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInitialOfferPeriod)
            Me.columnEndofIOP = New Global.System.Data.DataColumn("EndofIOP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndofIOP)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnFinancialYearEnd = New Global.System.Data.DataColumn("FinancialYearEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinancialYearEnd)
            Me.columnDistributionPolicy = New Global.System.Data.DataColumn("DistributionPolicy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistributionPolicy)
            Me.columnInvestmentPolicy = New Global.System.Data.DataColumn("InvestmentPolicy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvestmentPolicy)
            Me.columnTrailerFlag = New Global.System.Data.DataColumn("TrailerFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrailerFlag)
            Me.columnEPFApproved = New Global.System.Data.DataColumn("EPFApproved", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPFApproved)
            Me.columnEPFSchemeFlag = New Global.System.Data.DataColumn("EPFSchemeFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPFSchemeFlag)
            Me.columnUpFrontCalcMethod = New Global.System.Data.DataColumn("UpFrontCalcMethod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpFrontCalcMethod)
            Me.columnqCompanyID = New Global.System.Data.DataColumn("qCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCompanyID)
            Me.columnUTFClearBasis = New Global.System.Data.DataColumn("UTFClearBasis", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFClearBasis)
            Me.columnUpfrontInCost = New Global.System.Data.DataColumn("UpfrontInCost", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontInCost)
            Me.columnReInvWithCost = New Global.System.Data.DataColumn("ReInvWithCost", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReInvWithCost)
            Me.columnFXSource = New Global.System.Data.DataColumn("FXSource", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXSource)
            Me.columnMaxSettLagType = New Global.System.Data.DataColumn("MaxSettLagType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSettLagType)
            Me.columnMaxSettLag = New Global.System.Data.DataColumn("MaxSettLag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSettLag)
            Me.columnPerfFeeRate = New Global.System.Data.DataColumn("PerfFeeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeRate)
            Me.columnHurdleRate = New Global.System.Data.DataColumn("HurdleRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHurdleRate)
            Me.columnqUTFProcessGrpID = New Global.System.Data.DataColumn("qUTFProcessGrpID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFProcessGrpID)
            Me.columnPRSSchemeFlag = New Global.System.Data.DataColumn("PRSSchemeFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRSSchemeFlag)
            Me.columnCrSettlementLag = New Global.System.Data.DataColumn("CrSettlementLag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrSettlementLag)
            Me.columnCoolingOffDay = New Global.System.Data.DataColumn("CoolingOffDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoolingOffDay)
            Me.columnAnnualExpRatio = New Global.System.Data.DataColumn("AnnualExpRatio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnualExpRatio)
            Me.columnInternalFlag = New Global.System.Data.DataColumn("InternalFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternalFlag)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqUTFLink}, true))
            Me.columnqUTFLink.AllowDBNull = false
            Me.columnqUTFLink.Unique = true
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaUTFSecurityPdfRow() As aaUTFSecurityPdfRow
            Return CType(Me.NewRow,aaUTFSecurityPdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaUTFSecurityPdfRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaUTFSecurityPdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaUTFSecurityPdfRowChangedEvent) Is Nothing) Then
                RaiseEvent aaUTFSecurityPdfRowChanged(Me, New aaUTFSecurityPdfRowChangeEvent(CType(e.Row,aaUTFSecurityPdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaUTFSecurityPdfRowChangingEvent) Is Nothing) Then
                RaiseEvent aaUTFSecurityPdfRowChanging(Me, New aaUTFSecurityPdfRowChangeEvent(CType(e.Row,aaUTFSecurityPdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaUTFSecurityPdfRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaUTFSecurityPdfRowDeleted(Me, New aaUTFSecurityPdfRowChangeEvent(CType(e.Row,aaUTFSecurityPdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaUTFSecurityPdfRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaUTFSecurityPdfRowDeleting(Me, New aaUTFSecurityPdfRowChangeEvent(CType(e.Row,aaUTFSecurityPdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaUTFSecurityPdfRow(ByVal row As aaUTFSecurityPdfRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProUTFFo = New DsProUTFFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaUTFSecurityPdfDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GetCommisionChargesRateDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GetCommisionChargesRateRow)
        
        Private columnUpfrontAmount As Global.System.Data.DataColumn
        
        Private columnUpfrontRate As Global.System.Data.DataColumn
        
        Private columnCommAmount As Global.System.Data.DataColumn
        
        Private columnCommRate As Global.System.Data.DataColumn
        
        Private columnChargeCode As Global.System.Data.DataColumn
        
        Private columnCpgUpfrontAmt As Global.System.Data.DataColumn
        
        Private columnCpfUpfrontRate As Global.System.Data.DataColumn
        
        Private columnCpgCommAmt As Global.System.Data.DataColumn
        
        Private columnCpgCommRate As Global.System.Data.DataColumn
        
        Private columnRedeemRate As Global.System.Data.DataColumn
        
        Private columnRedeemFeeAmt As Global.System.Data.DataColumn
        
        Private columnSwitchFee As Global.System.Data.DataColumn
        
        Private columnsErrMsg As Global.System.Data.DataColumn
        
        Private columnUpfrontTax As Global.System.Data.DataColumn
        
        Private columnCommTax As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_GetCommisionChargesRate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpfrontAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpfrontAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpfrontRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpfrontRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CommAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CommRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ChargeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChargeCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpgUpfrontAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpgUpfrontAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpfUpfrontRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpfUpfrontRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpgCommAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpgCommAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpgCommRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpgCommRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RedeemRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedeemRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RedeemFeeAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedeemFeeAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SwitchFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSwitchFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sErrMsgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsErrMsg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpfrontTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpfrontTax
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetCommisionChargesRateRowChanging As sp_GetCommisionChargesRateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetCommisionChargesRateRowChanged As sp_GetCommisionChargesRateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetCommisionChargesRateRowDeleting As sp_GetCommisionChargesRateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetCommisionChargesRateRowDeleted As sp_GetCommisionChargesRateRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
