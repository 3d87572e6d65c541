' Defines a typed DataSet with two strongly typed tables: one keyed, non-nullable table built
' column by column, and one named after a stored procedure that holds charge and commission
' figures. For the first table, InitClass defines the columns and rules, and the row factory
' overrides make sure every row is an aaUTFSecurityPdfRow. Its OnRow* overrides relay the base
' DataTable notifications as typed events, and GetTypedTableSchema publishes an XML schema for the
' table while registering the DataSet schema only once per schema set. The second table is built
' by its public constructor in the order TableName, BeginInit, InitClass, EndInit, while the
' serialization path calls InitVars instead. Option Strict Off lets the file use implicit
' narrowing and late-bound conversions without explicit casts.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits DataSet
    
    Partial Public Class aaUTFSecurityPdfDataTable
        Inherits TypedTableBase(Of aaUTFSecurityPdfRow)

        ''' <summary>
        ''' Builds the table's schema in two passes: first each DataColumn is created and added,
        ''' then the key constraint and the per-column null and length rules are applied. The order
        ''' of the Add calls fixes each column's ordinal, so qUTFLink is index 0 and KeyInBy is the
        ''' last of the 58 columns. Reordering these lines shifts every ordinal that code reads by
        ''' position.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The four DataColumn arguments are the name, the CLR type, no expression (Nothing, so
            ' the value is stored rather than computed) and MappingType.Element, which writes each
            ' value as a child element when the table is serialized to XML.
            Me.columnqUTFLink = New DataColumn("qUTFLink", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFLink)
            Me.columnAltUTFCode = New DataColumn("AltUTFCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAltUTFCode)
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            ' The type choices matter for arithmetic: amount-style columns such as MaxUnits use
            ' Decimal, which avoids binary rounding error, while the rate columns below use
            ' Double. Mixing them in calculations needs explicit conversion.
            Me.columnMaxUnits = New DataColumn("MaxUnits", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxUnits)
            Me.columnSwitchFlag = New DataColumn("SwitchFlag", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSwitchFlag)
            Me.columnMinSwitchUnit = New DataColumn("MinSwitchUnit", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnMinSwitchUnit)
            Me.columnqSwitchGroup = New DataColumn("qSwitchGroup", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqSwitchGroup)
            Me.columnqUTFComCategory = New DataColumn("qUTFComCategory", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFComCategory)
            Me.columnPriceRounding = New DataColumn("PriceRounding", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceRounding)
            Me.columnUnitRounding = New DataColumn("UnitRounding", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitRounding)
            Me.columnFeederManager = New DataColumn("FeederManager", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFeederManager)
            Me.columnFeederCom = New DataColumn("FeederCom", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFeederCom)
            Me.columnFeederTrailerRate = New DataColumn("FeederTrailerRate", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFeederTrailerRate)
            Me.columnMngFeeRate = New DataColumn("MngFeeRate", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeeRate)
            Me.columnRedeemMethod = New DataColumn("RedeemMethod", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRedeemMethod)
            Me.columnMinRedeemAmt = New DataColumn("MinRedeemAmt", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnMinRedeemAmt)
            Me.columnqUTFClassCode = New DataColumn("qUTFClassCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFClassCode)
            Me.columnqUTFType = New DataColumn("qUTFType", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFType)
            Me.columnqUTFStructure = New DataColumn("qUTFStructure", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFStructure)
            Me.columnUTFUniverse = New DataColumn("UTFUniverse", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFUniverse)
            Me.columnBenchmark = New DataColumn("Benchmark", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBenchmark)
            Me.columnUTFTenure = New DataColumn("UTFTenure", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFTenure)
            Me.columnManager = New DataColumn("Manager", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnManager)
            Me.columnTrustee = New DataColumn("Trustee", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTrustee)
            Me.columnqBankAccountCode = New DataColumn("qBankAccountCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqBankAccountCode)
            Me.columnSettlementLag = New DataColumn("SettlementLag", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSettlementLag)
            Me.columnMinUTFSize = New DataColumn("MinUTFSize", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnMinUTFSize)
            Me.columnMinAccBalance = New DataColumn("MinAccBalance", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnMinAccBalance)
            Me.columnMinInitInvAmt = New DataColumn("MinInitInvAmt", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnMinInitInvAmt)
            Me.columnMinAddInvAmt = New DataColumn("MinAddInvAmt", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnMinAddInvAmt)
            ' GetType(Date) is System.DateTime, so these five date columns reject strings that
            ' cannot be converted and store full date-time values.
            Me.columnStartDate = New DataColumn("StartDate", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnInitialOfferPeriod = New DataColumn("InitialOfferPeriod", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnInitialOfferPeriod)
            Me.columnEndofIOP = New DataColumn("EndofIOP", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnEndofIOP)
            Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnFinancialYearEnd = New DataColumn("FinancialYearEnd", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFinancialYearEnd)
            Me.columnDistributionPolicy = New DataColumn("DistributionPolicy", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDistributionPolicy)
            Me.columnInvestmentPolicy = New DataColumn("InvestmentPolicy", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnInvestmentPolicy)
            Me.columnTrailerFlag = New DataColumn("TrailerFlag", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTrailerFlag)
            Me.columnEPFApproved = New DataColumn("EPFApproved", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnEPFApproved)
            Me.columnEPFSchemeFlag = New DataColumn("EPFSchemeFlag", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnEPFSchemeFlag)
            Me.columnUpFrontCalcMethod = New DataColumn("UpFrontCalcMethod", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnUpFrontCalcMethod)
            Me.columnqCompanyID = New DataColumn("qCompanyID", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqCompanyID)
            Me.columnUTFClearBasis = New DataColumn("UTFClearBasis", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFClearBasis)
            Me.columnUpfrontInCost = New DataColumn("UpfrontInCost", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontInCost)
            Me.columnReInvWithCost = New DataColumn("ReInvWithCost", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnReInvWithCost)
            Me.columnFXSource = New DataColumn("FXSource", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFXSource)
            Me.columnMaxSettLagType = New DataColumn("MaxSettLagType", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSettLagType)
            Me.columnMaxSettLag = New DataColumn("MaxSettLag", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSettLag)
            Me.columnPerfFeeRate = New DataColumn("PerfFeeRate", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeRate)
            Me.columnHurdleRate = New DataColumn("HurdleRate", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHurdleRate)
            Me.columnqUTFProcessGrpID = New DataColumn("qUTFProcessGrpID", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFProcessGrpID)
            Me.columnPRSSchemeFlag = New DataColumn("PRSSchemeFlag", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPRSSchemeFlag)
            Me.columnCrSettlementLag = New DataColumn("CrSettlementLag", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCrSettlementLag)
            Me.columnCoolingOffDay = New DataColumn("CoolingOffDay", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCoolingOffDay)
            Me.columnAnnualExpRatio = New DataColumn("AnnualExpRatio", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnualExpRatio)
            ' InternalFlag is stored as Short (Int16), not Boolean, so callers must compare it
            ' with numbers rather than True/False.
            Me.columnInternalFlag = New DataColumn("InternalFlag", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnInternalFlag)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True argument makes this unique constraint the table's primary key on
            ' qUTFLink. Rows.Find can then look rows up by that value, and adding a second row
            ' with the same qUTFLink throws ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqUTFLink}, true))
            ' AllowDBNull and Unique agree with the primary-key constraint above, so a key value
            ' must be present and distinct in each row.
            Me.columnqUTFLink.AllowDBNull = false
            Me.columnqUTFLink.Unique = true
            ' MaxLength is enforced on assignment: storing a 51-character string in qUTFLink
            ' throws ArgumentException instead of truncating. The same applies to every MaxLength
            ' set below.
            Me.columnqUTFLink.MaxLength = 50
            ' Every column in this table is set AllowDBNull = false and none is given a
            ' DefaultValue. A row created by NewaaUTFSecurityPdfRow therefore starts with DBNull
            ' in each column, and adding it throws NoNullAllowedException unless all 58 columns
            ' have been assigned first.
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
            ' qUTFType and qUTFStructure allow one character: "A" is accepted, but "AB" throws
            ' ArgumentException on assignment.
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
            ' qCompanyID, qUTFClassCode and MaxSettLagType share the five-character limit, so a
            ' six-character code fails when it is assigned.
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
        
        ''' <summary>
        ''' Returns a new detached row typed as aaUTFSecurityPdfRow. It is not part of the table
        ''' until it is added to Rows, and the non-null rules above are checked only at that point.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaUTFSecurityPdfRow() As aaUTFSecurityPdfRow
            ' The cast cannot fail because NewRow builds its row through the NewRowFromBuilder
            ' override below.
            Return CType(Me.NewRow,aaUTFSecurityPdfRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this whenever it needs a new row, for NewRow and for rows created while
        ''' loading data. Returning the typed class here is what lets every row in the table be cast
        ''' to aaUTFSecurityPdfRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New aaUTFSecurityPdfRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class this table uses, so row arrays the table creates
        ''' itself have the typed element type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(aaUTFSecurityPdfRow)
        End Function
        
        ''' <summary>
        ''' The base call comes first, so handlers on the untyped DataTable.RowChanged event run
        ''' before the typed aaUTFSecurityPdfRowChanged handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The hidden backing field of the event is checked so that no event-args object is
            ' allocated when nothing is subscribed. The cast of e.Row is safe because every row in
            ' the table comes from NewRowFromBuilder.
            If (Not (Me.aaUTFSecurityPdfRowChangedEvent) Is Nothing) Then
                RaiseEvent aaUTFSecurityPdfRowChanged(Me, New aaUTFSecurityPdfRowChangeEvent(CType(e.Row,aaUTFSecurityPdfRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a proposed change is committed. An exception thrown by a typed handler
        ''' propagates out of the operation that triggered the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaUTFSecurityPdfRowChangingEvent) Is Nothing) Then
                RaiseEvent aaUTFSecurityPdfRowChanging(Me, New aaUTFSecurityPdfRowChangeEvent(CType(e.Row,aaUTFSecurityPdfRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row has been marked deleted, so handlers should read its values through
        ''' the Original row version if they need them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaUTFSecurityPdfRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaUTFSecurityPdfRowDeleted(Me, New aaUTFSecurityPdfRowChangeEvent(CType(e.Row,aaUTFSecurityPdfRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a row is marked deleted. It follows the same base-first, subscribed-only
        ''' pattern as the other three overrides.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaUTFSecurityPdfRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaUTFSecurityPdfRowDeleting(Me, New aaUTFSecurityPdfRowChangeEvent(CType(e.Row,aaUTFSecurityPdfRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection and accepts the removal immediately,
        ''' unlike row.Delete, which leaves a Deleted row for a later update. A removed row is
        ''' therefore not reported as a pending deletion.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaUTFSecurityPdfRow(ByVal row As aaUTFSecurityPdfRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table. The type is a sequence of any number of
        ''' elements from the XML Schema namespace followed by at least one diffgram element, plus
        ''' two fixed attributes naming the DataSet namespace and this table's type name. The method
        ''' also adds the DataSet's full schema to xs, unless an equivalent one is already
        ''' registered under the same target namespace.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A temporary DataSet instance is created only to read its Namespace and serializable
            ' schema. It is not returned or kept.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means the schema elements are optional
            ' and unbounded. Lax processing validates them only when a matching declaration is
            ' known.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' This second wildcard requires at least one element, and MaxOccurs is left at its
            ' default.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaUTFSecurityPdfDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' dsSchema is what gets registered in xs when no matching schema is found. Its
            ' TargetNamespace selects which existing schemas are compared against it.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Both memory streams are closed in the Finally block whether the loop returns
                ' early or runs to the end.
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1. Each candidate schema is then
                    ' serialized into s2 and compared as raw bytes.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written, so lengths from an
                        ' earlier candidate cannot leak into the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only streams of equal length are compared byte by byte. For example, a
                        ' 1200-byte s1 and a 1180-byte s2 are skipped without reading either
                        ' stream.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test, and the loop stops at the
                            ' first unequal pair or when s1 reaches its end.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the type is returned
                            ' without adding dsSchema a second time.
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
            ' Reached when xs has no schema for the target namespace or no candidate matched. The
            ' DataSet schema is registered here before the type is returned.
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
        Inherits TypedTableBase(Of sp_GetCommisionChargesRateRow)
        
        ''' <summary>
        ''' These fields hold the DataColumn objects that the matching *Column properties below
        ''' return. The properties return whatever reference is stored here, so reading one before
        ''' the columns are set up yields Nothing.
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
        
        Private columnsErrMsg As DataColumn
        
        Private columnUpfrontTax As DataColumn
        
        Private columnCommTax As DataColumn
        
        ''' <summary>
        ''' Creates an empty table named sp_GetCommisionChargesRate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_GetCommisionChargesRate"
            ' BeginInit and EndInit bracket InitClass so the table treats the column setup as one
            ' initialization step and finishes it in EndInit.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing untyped table, not its columns or rows.
        ''' table.DataSet must not be Nothing, because each comparison below reads a property of it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. Otherwise the typed table keeps its default and can follow
            ' whichever DataSet it is later added to.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names. For example, "en-US" on both the table
            ' and its DataSet compares equal, so Locale is not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, since they have no
            ' DataSet-level counterpart to inherit from.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when the table is deserialized. The base constructor restores the table from the
        ''' SerializationInfo, and InitVars runs afterwards instead of InitClass, so columns are not
        ''' defined a second time on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column object, which callers can use to index rows without looking up
        ''' the column by its name string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpfrontAmountColumn() As DataColumn
            Get
                Return Me.columnUpfrontAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpfrontRateColumn() As DataColumn
            Get
                Return Me.columnUpfrontRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CommAmountColumn() As DataColumn
            Get
                Return Me.columnCommAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CommRateColumn() As DataColumn
            Get
                Return Me.columnCommRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ChargeCodeColumn() As DataColumn
            Get
                Return Me.columnChargeCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpgUpfrontAmtColumn() As DataColumn
            Get
                Return Me.columnCpgUpfrontAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpfUpfrontRateColumn() As DataColumn
            Get
                Return Me.columnCpfUpfrontRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpgCommAmtColumn() As DataColumn
            Get
                Return Me.columnCpgCommAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpgCommRateColumn() As DataColumn
            Get
                Return Me.columnCpgCommRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RedeemRateColumn() As DataColumn
            Get
                Return Me.columnRedeemRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RedeemFeeAmtColumn() As DataColumn
            Get
                Return Me.columnRedeemFeeAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SwitchFeeColumn() As DataColumn
            Get
                Return Me.columnSwitchFee
            End Get
        End Property
        
        ''' <summary>
        ''' The leading lowercase "s" is part of the column name as it stands, so the property name
        ''' keeps it too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sErrMsgColumn() As DataColumn
            Get
                Return Me.columnsErrMsg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpfrontTaxColumn() As DataColumn
            Get
                Return Me.columnUpfrontTax
            End Get
        End Property
        
        ''' <summary>
        ''' Raised with the typed row before a change to a row in this table is committed. Its
        ''' handler type passes the row as sp_GetCommisionChargesRateRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetCommisionChargesRateRowChanging As sp_GetCommisionChargesRateRowChangeEventHandler
        
        ''' <summary>
        ''' Raised with the typed row after a change to a row in this table has been committed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetCommisionChargesRateRowChanged As sp_GetCommisionChargesRateRowChangeEventHandler
        
        ''' <summary>
        ''' Raised before a row in this table is marked deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetCommisionChargesRateRowDeleting As sp_GetCommisionChargesRateRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after a row in this table has been marked deleted. Its field values are then
        ''' readable only through the Original row version.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetCommisionChargesRateRowDeleted As sp_GetCommisionChargesRateRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
