Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaUTFIncomeDistEventDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaUTFIncomeDistEventRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub AddaaUTFIncomeDistEventRow(ByVal row As aaUTFIncomeDistEventRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function AddaaUTFIncomeDistEventRow( _
                    ByVal qEventID As String,  _
                    ByVal Description As String,  _
                    ByVal DistType As String,  _
                    ByVal DistNo As Integer,  _
                    ByVal CashEPF As String,  _
                    ByVal qCompanyID As String,  _
                    ByVal qStockCode As String,  _
                    ByVal EntitlementDate As Date,  _
                    ByVal ExDate As Date,  _
                    ByVal AccDate As Date,  _
                    ByVal ReInvAccDate As Date,  _
                    ByVal PaymentDate As Date,  _
                    ByVal ReInvestDate As Date,  _
                    ByVal GrossDistPerUnit As Double,  _
                    ByVal DistributionPerUnit As Double,  _
                    ByVal TotalUnits As Decimal,  _
                    ByVal TaxRate As Double,  _
                    ByVal ReinvestAmt As Decimal,  _
                    ByVal DividendEqualization As Decimal,  _
                    ByVal TotalDistribution As Decimal,  _
                    ByVal TaxableIncome As Decimal,  _
                    ByVal LocalTaxation As Decimal,  _
                    ByVal ForeignTaxation As Decimal,  _
                    ByVal NonAllowableExp As Decimal,  _
                    ByVal NonTaxableInc As Decimal,  _
                    ByVal NetDistAmount As Decimal,  _
                    ByVal NewUnitPrice As Double,  _
                    ByVal NAVBeforeDistribution As Double,  _
                    ByVal WTHTaxRate As Double,  _
                    ByVal WTHTaxAmt As Decimal,  _
                    ByVal ReinvestUnit As Decimal,  _
                    ByVal WTHTaxUnit As Decimal,  _
                    ByVal Status As String,  _
                    ByVal StatusDesc As String,  _
                    ByVal LastExecRecCount As Decimal,  _
                    ByVal TotalRecords As Decimal,  _
                    ByVal StockCoID As String,  _
                    ByVal LastKeyInBy As String,  _
                    ByVal LastKeyInDate As Date,  _
                    ByVal LastApprovedBy As String,  _
                    ByVal LastApprovedDate As Date,  _
                    ByVal TranCreateMethod As String) As aaUTFIncomeDistEventRow
            Dim rowaaUTFIncomeDistEventRow As aaUTFIncomeDistEventRow = CType(Me.NewRow,aaUTFIncomeDistEventRow)
            Dim columnValuesArray() As Object = New Object() {qEventID, Description, DistType, DistNo, CashEPF, qCompanyID, qStockCode, EntitlementDate, ExDate, AccDate, ReInvAccDate, PaymentDate, ReInvestDate, GrossDistPerUnit, DistributionPerUnit, TotalUnits, TaxRate, ReinvestAmt, DividendEqualization, TotalDistribution, TaxableIncome, LocalTaxation, ForeignTaxation, NonAllowableExp, NonTaxableInc, NetDistAmount, NewUnitPrice, NAVBeforeDistribution, WTHTaxRate, WTHTaxAmt, ReinvestUnit, WTHTaxUnit, Status, StatusDesc, LastExecRecCount, TotalRecords, StockCoID, LastKeyInBy, LastKeyInDate, LastApprovedBy, LastApprovedDate, TranCreateMethod}
            rowaaUTFIncomeDistEventRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaUTFIncomeDistEventRow)
            Return rowaaUTFIncomeDistEventRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqEventID(ByVal qEventID As String) As aaUTFIncomeDistEventRow
            Return CType(Me.Rows.Find(New Object() {qEventID}),aaUTFIncomeDistEventRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaUTFIncomeDistEventDataTable = CType(MyBase.Clone,aaUTFIncomeDistEventDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaUTFIncomeDistEventDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqEventID = MyBase.Columns("qEventID")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnDistType = MyBase.Columns("DistType")
            Me.columnDistNo = MyBase.Columns("DistNo")
            Me.columnCashEPF = MyBase.Columns("CashEPF")
            Me.columnqCompanyID = MyBase.Columns("qCompanyID")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnEntitlementDate = MyBase.Columns("EntitlementDate")
            Me.columnExDate = MyBase.Columns("ExDate")
            Me.columnAccDate = MyBase.Columns("AccDate")
            Me.columnReInvAccDate = MyBase.Columns("ReInvAccDate")
            Me.columnPaymentDate = MyBase.Columns("PaymentDate")
            Me.columnReInvestDate = MyBase.Columns("ReInvestDate")
            Me.columnGrossDistPerUnit = MyBase.Columns("GrossDistPerUnit")
            Me.columnDistributionPerUnit = MyBase.Columns("DistributionPerUnit")
            Me.columnTotalUnits = MyBase.Columns("TotalUnits")
            Me.columnTaxRate = MyBase.Columns("TaxRate")
            Me.columnReinvestAmt = MyBase.Columns("ReinvestAmt")
            Me.columnDividendEqualization = MyBase.Columns("DividendEqualization")
            Me.columnTotalDistribution = MyBase.Columns("TotalDistribution")
            Me.columnTaxableIncome = MyBase.Columns("TaxableIncome")
            Me.columnLocalTaxation = MyBase.Columns("LocalTaxation")
            Me.columnForeignTaxation = MyBase.Columns("ForeignTaxation")
            Me.columnNonAllowableExp = MyBase.Columns("NonAllowableExp")
            Me.columnNonTaxableInc = MyBase.Columns("NonTaxableInc")
            Me.columnNetDistAmount = MyBase.Columns("NetDistAmount")
            Me.columnNewUnitPrice = MyBase.Columns("NewUnitPrice")
            Me.columnNAVBeforeDistribution = MyBase.Columns("NAVBeforeDistribution")
            Me.columnWTHTaxRate = MyBase.Columns("WTHTaxRate")
            Me.columnWTHTaxAmt = MyBase.Columns("WTHTaxAmt")
            Me.columnReinvestUnit = MyBase.Columns("ReinvestUnit")
            Me.columnWTHTaxUnit = MyBase.Columns("WTHTaxUnit")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnStatusDesc = MyBase.Columns("StatusDesc")
            Me.columnLastExecRecCount = MyBase.Columns("LastExecRecCount")
            Me.columnTotalRecords = MyBase.Columns("TotalRecords")
            Me.columnStockCoID = MyBase.Columns("StockCoID")
            Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
            Me.columnLastApprovedBy = MyBase.Columns("LastApprovedBy")
            Me.columnLastApprovedDate = MyBase.Columns("LastApprovedDate")
            Me.columnTranCreateMethod = MyBase.Columns("TranCreateMethod")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqEventID = New Global.System.Data.DataColumn("qEventID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventID)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnDistType = New Global.System.Data.DataColumn("DistType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistType)
            Me.columnDistNo = New Global.System.Data.DataColumn("DistNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistNo)
            Me.columnCashEPF = New Global.System.Data.DataColumn("CashEPF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashEPF)
            Me.columnqCompanyID = New Global.System.Data.DataColumn("qCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCompanyID)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnEntitlementDate = New Global.System.Data.DataColumn("EntitlementDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntitlementDate)
            Me.columnExDate = New Global.System.Data.DataColumn("ExDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExDate)
            Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDate)
            Me.columnReInvAccDate = New Global.System.Data.DataColumn("ReInvAccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReInvAccDate)
            Me.columnPaymentDate = New Global.System.Data.DataColumn("PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentDate)
            Me.columnReInvestDate = New Global.System.Data.DataColumn("ReInvestDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReInvestDate)
            Me.columnGrossDistPerUnit = New Global.System.Data.DataColumn("GrossDistPerUnit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossDistPerUnit)
            Me.columnDistributionPerUnit = New Global.System.Data.DataColumn("DistributionPerUnit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistributionPerUnit)
            Me.columnTotalUnits = New Global.System.Data.DataColumn("TotalUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalUnits)
            Me.columnTaxRate = New Global.System.Data.DataColumn("TaxRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRate)
            Me.columnReinvestAmt = New Global.System.Data.DataColumn("ReinvestAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReinvestAmt)
            Me.columnDividendEqualization = New Global.System.Data.DataColumn("DividendEqualization", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDividendEqualization)
            Me.columnTotalDistribution = New Global.System.Data.DataColumn("TotalDistribution", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalDistribution)
            Me.columnTaxableIncome = New Global.System.Data.DataColumn("TaxableIncome", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxableIncome)
            Me.columnLocalTaxation = New Global.System.Data.DataColumn("LocalTaxation", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalTaxation)
            Me.columnForeignTaxation = New Global.System.Data.DataColumn("ForeignTaxation", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignTaxation)
            Me.columnNonAllowableExp = New Global.System.Data.DataColumn("NonAllowableExp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNonAllowableExp)
            Me.columnNonTaxableInc = New Global.System.Data.DataColumn("NonTaxableInc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNonTaxableInc)
            Me.columnNetDistAmount = New Global.System.Data.DataColumn("NetDistAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetDistAmount)
            Me.columnNewUnitPrice = New Global.System.Data.DataColumn("NewUnitPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewUnitPrice)
            Me.columnNAVBeforeDistribution = New Global.System.Data.DataColumn("NAVBeforeDistribution", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVBeforeDistribution)
            Me.columnWTHTaxRate = New Global.System.Data.DataColumn("WTHTaxRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWTHTaxRate)
            Me.columnWTHTaxAmt = New Global.System.Data.DataColumn("WTHTaxAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWTHTaxAmt)
            Me.columnReinvestUnit = New Global.System.Data.DataColumn("ReinvestUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReinvestUnit)
            Me.columnWTHTaxUnit = New Global.System.Data.DataColumn("WTHTaxUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWTHTaxUnit)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnStatusDesc = New Global.System.Data.DataColumn("StatusDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusDesc)
            Me.columnLastExecRecCount = New Global.System.Data.DataColumn("LastExecRecCount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastExecRecCount)
            Me.columnTotalRecords = New Global.System.Data.DataColumn("TotalRecords", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalRecords)
            Me.columnStockCoID = New Global.System.Data.DataColumn("StockCoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCoID)
            Me.columnLastKeyInBy = New Global.System.Data.DataColumn("LastKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInBy)
            Me.columnLastKeyInDate = New Global.System.Data.DataColumn("LastKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInDate)
            Me.columnLastApprovedBy = New Global.System.Data.DataColumn("LastApprovedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastApprovedBy)
            Me.columnLastApprovedDate = New Global.System.Data.DataColumn("LastApprovedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastApprovedDate)
            Me.columnTranCreateMethod = New Global.System.Data.DataColumn("TranCreateMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranCreateMethod)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventID}, true))
            Me.columnqEventID.AllowDBNull = false
            Me.columnqEventID.Unique = true
            Me.columnqEventID.MaxLength = 20
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 500
            Me.columnDistType.AllowDBNull = false
            Me.columnDistType.MaxLength = 50
            Me.columnDistNo.AllowDBNull = false
            Me.columnCashEPF.AllowDBNull = false
            Me.columnCashEPF.MaxLength = 5
            Me.columnqCompanyID.AllowDBNull = false
            Me.columnqCompanyID.MaxLength = 5
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnEntitlementDate.AllowDBNull = false
            Me.columnExDate.AllowDBNull = false
            Me.columnAccDate.AllowDBNull = false
            Me.columnReInvAccDate.AllowDBNull = false
            Me.columnPaymentDate.AllowDBNull = false
            Me.columnReInvestDate.AllowDBNull = false
            Me.columnGrossDistPerUnit.AllowDBNull = false
            Me.columnDistributionPerUnit.AllowDBNull = false
            Me.columnTotalUnits.AllowDBNull = false
            Me.columnTaxRate.AllowDBNull = false
            Me.columnReinvestAmt.AllowDBNull = false
            Me.columnDividendEqualization.AllowDBNull = false
            Me.columnTotalDistribution.AllowDBNull = false
            Me.columnTaxableIncome.AllowDBNull = false
            Me.columnLocalTaxation.AllowDBNull = false
            Me.columnForeignTaxation.AllowDBNull = false
            Me.columnNonAllowableExp.AllowDBNull = false
            Me.columnNonTaxableInc.AllowDBNull = false
            Me.columnNetDistAmount.AllowDBNull = false
            Me.columnNewUnitPrice.AllowDBNull = false
            Me.columnNAVBeforeDistribution.AllowDBNull = false
            Me.columnWTHTaxRate.AllowDBNull = false
            Me.columnWTHTaxAmt.AllowDBNull = false
            Me.columnReinvestUnit.AllowDBNull = false
            Me.columnWTHTaxUnit.AllowDBNull = false
            Me.columnStatus.AllowDBNull = false
            Me.columnStatus.MaxLength = 5
            Me.columnStatusDesc.AllowDBNull = false
            Me.columnStatusDesc.MaxLength = 100
            Me.columnLastExecRecCount.AllowDBNull = false
            Me.columnTotalRecords.AllowDBNull = false
            Me.columnStockCoID.AllowDBNull = false
            Me.columnStockCoID.MaxLength = 5
            Me.columnLastKeyInBy.AllowDBNull = false
            Me.columnLastKeyInBy.MaxLength = 50
            Me.columnLastKeyInDate.AllowDBNull = false
            Me.columnLastApprovedBy.AllowDBNull = false
            Me.columnLastApprovedBy.MaxLength = 50
            Me.columnLastApprovedDate.AllowDBNull = false
            Me.columnTranCreateMethod.AllowDBNull = false
            Me.columnTranCreateMethod.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaUTFIncomeDistEventRow() As aaUTFIncomeDistEventRow
            Return CType(Me.NewRow,aaUTFIncomeDistEventRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaUTFIncomeDistEventRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaUTFIncomeDistEventRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaUTFIncomeDistEventRowChangedEvent) Is Nothing) Then
                RaiseEvent aaUTFIncomeDistEventRowChanged(Me, New aaUTFIncomeDistEventRowChangeEvent(CType(e.Row,aaUTFIncomeDistEventRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaUTFIncomeDistEventRowChangingEvent) Is Nothing) Then
                RaiseEvent aaUTFIncomeDistEventRowChanging(Me, New aaUTFIncomeDistEventRowChangeEvent(CType(e.Row,aaUTFIncomeDistEventRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaUTFIncomeDistEventRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaUTFIncomeDistEventRowDeleted(Me, New aaUTFIncomeDistEventRowChangeEvent(CType(e.Row,aaUTFIncomeDistEventRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaUTFIncomeDistEventRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaUTFIncomeDistEventRowDeleting(Me, New aaUTFIncomeDistEventRowChangeEvent(CType(e.Row,aaUTFIncomeDistEventRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaUTFIncomeDistEventRow(ByVal row As aaUTFIncomeDistEventRow)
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
            attribute2.FixedValue = "aaUTFIncomeDistEventDataTable"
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
    Partial Public Class aaUTFRSPOrderHstArchDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaUTFRSPOrderHstArchRow)
        
        Private columnHistoryDate As Global.System.Data.DataColumn
        
        Private columnCapTrnID As Global.System.Data.DataColumn
        
        Private columnUTFTrnID As Global.System.Data.DataColumn
        
        Private columnqFundPortfolioCode As Global.System.Data.DataColumn
        
        Private columnqUTFStockCode As Global.System.Data.DataColumn
        
        Private columnRSPID As Global.System.Data.DataColumn
        
        Private columnIMNo As Global.System.Data.DataColumn
        
        Private columnRegPayAmt As Global.System.Data.DataColumn
        
        Private columnPayCurr As Global.System.Data.DataColumn
        
        Private columnqBankAccNo As Global.System.Data.DataColumn
        
        Private columnSwiftCode As Global.System.Data.DataColumn
        
        Private columnRSPDate As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaUTFRSPOrderHstArch"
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
        Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHistoryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CapTrnIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCapTrnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UTFTrnIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTFTrnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundPortfolioCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundPortfolioCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqUTFStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RSPIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRSPID
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFRSPOrderHstArchRowChanging As aaUTFRSPOrderHstArchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFRSPOrderHstArchRowChanged As aaUTFRSPOrderHstArchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFRSPOrderHstArchRowDeleting As aaUTFRSPOrderHstArchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFRSPOrderHstArchRowDeleted As aaUTFRSPOrderHstArchRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
