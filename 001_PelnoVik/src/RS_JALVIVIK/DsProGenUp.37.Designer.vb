Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOFundIncomeDistEventDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFundIncomeDistEventRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function FindByqEventID(ByVal qEventID As String) As aaDORDAVIOFundIncomeDistEventRow
            Return CType(Me.Rows.Find(New Object() {qEventID}),aaDORDAVIOFundIncomeDistEventRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDORDAVIOFundIncomeDistEventDataTable = CType(MyBase.Clone,aaDORDAVIOFundIncomeDistEventDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOFundIncomeDistEventDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqEventID = MyBase.Columns("qEventID")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnDistType = MyBase.Columns("DistType")
            Me.columnDistNo = MyBase.Columns("DistNo")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnSupplierCode = MyBase.Columns("SupplierCode")
            Me.columnEntitlementDate = MyBase.Columns("EntitlementDate")
            Me.columnExDate = MyBase.Columns("ExDate")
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
            Me.columnExPrice = MyBase.Columns("ExPrice")
            Me.columnCumPrice = MyBase.Columns("CumPrice")
            Me.columnNAVBeforeDistribution = MyBase.Columns("NAVBeforeDistribution")
            Me.columnNAVAfterDistribution = MyBase.Columns("NAVAfterDistribution")
            Me.columnWTHTaxRate = MyBase.Columns("WTHTaxRate")
            Me.columnWTHTaxAmt = MyBase.Columns("WTHTaxAmt")
            Me.columnReinvestUnit = MyBase.Columns("ReinvestUnit")
            Me.columnWTHTaxUnit = MyBase.Columns("WTHTaxUnit")
            Me.columnUnitSplitFactor = MyBase.Columns("UnitSplitFactor")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnStatusDesc = MyBase.Columns("StatusDesc")
            Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
            Me.columnLastApprovedBy = MyBase.Columns("LastApprovedBy")
            Me.columnLastApprovedDate = MyBase.Columns("LastApprovedDate")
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
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnSupplierCode = New Global.System.Data.DataColumn("SupplierCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierCode)
            Me.columnEntitlementDate = New Global.System.Data.DataColumn("EntitlementDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntitlementDate)
            Me.columnExDate = New Global.System.Data.DataColumn("ExDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExDate)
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
            Me.columnExPrice = New Global.System.Data.DataColumn("ExPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExPrice)
            Me.columnCumPrice = New Global.System.Data.DataColumn("CumPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCumPrice)
            Me.columnNAVBeforeDistribution = New Global.System.Data.DataColumn("NAVBeforeDistribution", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVBeforeDistribution)
            Me.columnNAVAfterDistribution = New Global.System.Data.DataColumn("NAVAfterDistribution", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVAfterDistribution)
            Me.columnWTHTaxRate = New Global.System.Data.DataColumn("WTHTaxRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWTHTaxRate)
            Me.columnWTHTaxAmt = New Global.System.Data.DataColumn("WTHTaxAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWTHTaxAmt)
            Me.columnReinvestUnit = New Global.System.Data.DataColumn("ReinvestUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReinvestUnit)
            Me.columnWTHTaxUnit = New Global.System.Data.DataColumn("WTHTaxUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWTHTaxUnit)
            Me.columnUnitSplitFactor = New Global.System.Data.DataColumn("UnitSplitFactor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitSplitFactor)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnStatusDesc = New Global.System.Data.DataColumn("StatusDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusDesc)
            Me.columnLastKeyInBy = New Global.System.Data.DataColumn("LastKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInBy)
            Me.columnLastKeyInDate = New Global.System.Data.DataColumn("LastKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInDate)
            Me.columnLastApprovedBy = New Global.System.Data.DataColumn("LastApprovedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastApprovedBy)
            Me.columnLastApprovedDate = New Global.System.Data.DataColumn("LastApprovedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastApprovedDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventID}, true))
            Me.columnqEventID.AllowDBNull = false
            Me.columnqEventID.Unique = true
            Me.columnqEventID.MaxLength = 20
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 500
            Me.columnDistType.AllowDBNull = false
            Me.columnDistType.MaxLength = 50
            Me.columnDistNo.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnSupplierCode.AllowDBNull = false
            Me.columnSupplierCode.MaxLength = 30
            Me.columnEntitlementDate.AllowDBNull = false
            Me.columnExDate.AllowDBNull = false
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
            Me.columnExPrice.AllowDBNull = false
            Me.columnCumPrice.AllowDBNull = false
            Me.columnNAVBeforeDistribution.AllowDBNull = false
            Me.columnNAVAfterDistribution.AllowDBNull = false
            Me.columnWTHTaxRate.AllowDBNull = false
            Me.columnWTHTaxAmt.AllowDBNull = false
            Me.columnReinvestUnit.AllowDBNull = false
            Me.columnWTHTaxUnit.AllowDBNull = false
            Me.columnUnitSplitFactor.AllowDBNull = false
            Me.columnStatus.AllowDBNull = false
            Me.columnStatus.MaxLength = 5
            Me.columnStatusDesc.AllowDBNull = false
            Me.columnStatusDesc.MaxLength = 100
            Me.columnLastKeyInBy.AllowDBNull = false
            Me.columnLastKeyInBy.MaxLength = 50
            Me.columnLastKeyInDate.AllowDBNull = false
            Me.columnLastApprovedBy.AllowDBNull = false
            Me.columnLastApprovedBy.MaxLength = 50
            Me.columnLastApprovedDate.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOFundIncomeDistEventRow() As aaDORDAVIOFundIncomeDistEventRow
            Return CType(Me.NewRow,aaDORDAVIOFundIncomeDistEventRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOFundIncomeDistEventRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOFundIncomeDistEventRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOFundIncomeDistEventRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFundIncomeDistEventRowChanged(Me, New aaDORDAVIOFundIncomeDistEventRowChangeEvent(CType(e.Row,aaDORDAVIOFundIncomeDistEventRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOFundIncomeDistEventRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFundIncomeDistEventRowChanging(Me, New aaDORDAVIOFundIncomeDistEventRowChangeEvent(CType(e.Row,aaDORDAVIOFundIncomeDistEventRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOFundIncomeDistEventRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFundIncomeDistEventRowDeleted(Me, New aaDORDAVIOFundIncomeDistEventRowChangeEvent(CType(e.Row,aaDORDAVIOFundIncomeDistEventRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOFundIncomeDistEventRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFundIncomeDistEventRowDeleting(Me, New aaDORDAVIOFundIncomeDistEventRowChangeEvent(CType(e.Row,aaDORDAVIOFundIncomeDistEventRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOFundIncomeDistEventRow(ByVal row As aaDORDAVIOFundIncomeDistEventRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenUp = New DsProGenUp()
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
            attribute2.FixedValue = "aaDORDAVIOFundIncomeDistEventDataTable"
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
    Partial Public Class pBoAAAUPricingTrnGetUmbrellaNAVDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoAAAUPricingTrnGetUmbrellaNAVRow)
        
        Private columnNAV As Global.System.Data.DataColumn
        
        Private columnNAVCrCn As Global.System.Data.DataColumn
        
        Private columnCrAdj As Global.System.Data.DataColumn
        
        Private columnCnAdj As Global.System.Data.DataColumn
        
        Private columnReInvAdj As Global.System.Data.DataColumn
        
        Private columnIOPCRCNFXAdj As Global.System.Data.DataColumn
        
        Private columnNAVPool As Global.System.Data.DataColumn
        
        Private columnNAVCrCnPool As Global.System.Data.DataColumn
        
        Private columnCrAdjPool As Global.System.Data.DataColumn
        
        Private columnCnAdjPool As Global.System.Data.DataColumn
        
        Private columnReInvAdjPool As Global.System.Data.DataColumn
        
        Private columnIOPCRCNFXAdjPool As Global.System.Data.DataColumn
        
        Private columnUnitRatio As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pBoAAAUPricingTrnGetUmbrellaNAV"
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
        Public ReadOnly Property NAVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAVCrCnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAVCrCn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrAdj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CnAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCnAdj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReInvAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReInvAdj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IOPCRCNFXAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIOPCRCNFXAdj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAVPoolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAVPool
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAVCrCnPoolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAVCrCnPool
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrAdjPoolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrAdjPool
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CnAdjPoolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCnAdjPool
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReInvAdjPoolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReInvAdjPool
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IOPCRCNFXAdjPoolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIOPCRCNFXAdjPool
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitRatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitRatio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAAUPricingTrnGetUmbrellaNAVRow
            Get
                Return CType(Me.Rows(index),pBoAAAUPricingTrnGetUmbrellaNAVRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAUPricingTrnGetUmbrellaNAVRowChanging As pBoAAAUPricingTrnGetUmbrellaNAVRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAUPricingTrnGetUmbrellaNAVRowChanged As pBoAAAUPricingTrnGetUmbrellaNAVRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAUPricingTrnGetUmbrellaNAVRowDeleting As pBoAAAUPricingTrnGetUmbrellaNAVRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAUPricingTrnGetUmbrellaNAVRowDeleted As pBoAAAUPricingTrnGetUmbrellaNAVRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
