Imports System.ComponentModel
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_Common
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class FoIntBloombergAIMTrnDataTable
        Inherits TypedTableBase(Of FoIntBloombergAIMTrnRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddFoIntBloombergAIMTrnRow( _
                    ByVal qBatchID As String,  _
                    ByVal TradeFeed_ID As String,  _
                    ByVal TransactionNumber As String,  _
                    ByVal SecurityProductKey As Integer,  _
                    ByVal AsOfTradeDate As Date,  _
                    ByVal RecordType As Integer,  _
                    ByVal TraderAccountName As String,  _
                    ByVal SecurityIdentifier As String,  _
                    ByVal BuySellCoverShortFlag As String,  _
                    ByVal TradeDate As Date,  _
                    ByVal SettlementDate As Date,  _
                    ByVal Price As Double,  _
                    ByVal Yield As Double,  _
                    ByVal TradeAmount As Decimal,  _
                    ByVal CustomerAccountCounterParty As String,  _
                    ByVal SettlementAmount As Decimal,  _
                    ByVal AccruedInterestRepoInterest As Double,  _
                    ByVal SettlementCurrencyRate As Double,  _
                    ByVal SeriesExchangeCode As String,  _
                    ByVal Ticker As String,  _
                    ByVal CouponStrikePrice As Double,  _
                    ByVal SettlementCurrencyISOCode As String,  _
                    ByVal MaturityDateExpirationDate As Date,  _
                    ByVal DaysToMaturity As Integer,  _
                    ByVal PrincipalLoanAmount As Decimal,  _
                    ByVal TransactionCosts_Id As String,  _
                    ByVal Type As String,  _
                    ByVal MasterTicketNumber As String,  _
                    ByVal TransactionType As String,  _
                    ByVal Remark As String,  _
                    ByVal UploadTime As Date,  _
                    ByVal SalespersonLogin As String,  _
                    ByVal KeyInBy As String) As FoIntBloombergAIMTrnRow
            Dim rowFoIntBloombergAIMTrnRow As FoIntBloombergAIMTrnRow = CType(Me.NewRow,FoIntBloombergAIMTrnRow)
            Dim columnValuesArray() As Object = New Object() {qBatchID, TradeFeed_ID, TransactionNumber, SecurityProductKey, AsOfTradeDate, RecordType, TraderAccountName, SecurityIdentifier, BuySellCoverShortFlag, TradeDate, SettlementDate, Price, Yield, TradeAmount, CustomerAccountCounterParty, SettlementAmount, AccruedInterestRepoInterest, SettlementCurrencyRate, SeriesExchangeCode, Ticker, CouponStrikePrice, SettlementCurrencyISOCode, MaturityDateExpirationDate, DaysToMaturity, PrincipalLoanAmount, TransactionCosts_Id, Type, MasterTicketNumber, TransactionType, Remark, UploadTime, SalespersonLogin, KeyInBy}
            rowFoIntBloombergAIMTrnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFoIntBloombergAIMTrnRow)
            Return rowFoIntBloombergAIMTrnRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqBatchIDTradeFeed_ID(ByVal qBatchID As String, ByVal TradeFeed_ID As String) As FoIntBloombergAIMTrnRow
            Return CType(Me.Rows.Find(New Object() {qBatchID, TradeFeed_ID}),FoIntBloombergAIMTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As FoIntBloombergAIMTrnDataTable = CType(MyBase.Clone,FoIntBloombergAIMTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New FoIntBloombergAIMTrnDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqBatchID = MyBase.Columns("qBatchID")
            Me.columnTradeFeed_ID = MyBase.Columns("TradeFeed_ID")
            Me.columnTransactionNumber = MyBase.Columns("TransactionNumber")
            Me.columnSecurityProductKey = MyBase.Columns("SecurityProductKey")
            Me.columnAsOfTradeDate = MyBase.Columns("AsOfTradeDate")
            Me.columnRecordType = MyBase.Columns("RecordType")
            Me.columnTraderAccountName = MyBase.Columns("TraderAccountName")
            Me.columnSecurityIdentifier = MyBase.Columns("SecurityIdentifier")
            Me.columnBuySellCoverShortFlag = MyBase.Columns("BuySellCoverShortFlag")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnSettlementDate = MyBase.Columns("SettlementDate")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnYield = MyBase.Columns("Yield")
            Me.columnTradeAmount = MyBase.Columns("TradeAmount")
            Me.columnCustomerAccountCounterParty = MyBase.Columns("CustomerAccountCounterParty")
            Me.columnSettlementAmount = MyBase.Columns("SettlementAmount")
            Me.columnAccruedInterestRepoInterest = MyBase.Columns("AccruedInterestRepoInterest")
            Me.columnSettlementCurrencyRate = MyBase.Columns("SettlementCurrencyRate")
            Me.columnSeriesExchangeCode = MyBase.Columns("SeriesExchangeCode")
            Me.columnTicker = MyBase.Columns("Ticker")
            Me.columnCouponStrikePrice = MyBase.Columns("CouponStrikePrice")
            Me.columnSettlementCurrencyISOCode = MyBase.Columns("SettlementCurrencyISOCode")
            Me.columnMaturityDateExpirationDate = MyBase.Columns("MaturityDateExpirationDate")
            Me.columnDaysToMaturity = MyBase.Columns("DaysToMaturity")
            Me.columnPrincipalLoanAmount = MyBase.Columns("PrincipalLoanAmount")
            Me.columnTransactionCosts_Id = MyBase.Columns("TransactionCosts_Id")
            Me.columnType = MyBase.Columns("Type")
            Me.columnMasterTicketNumber = MyBase.Columns("MasterTicketNumber")
            Me.columnTransactionType = MyBase.Columns("TransactionType")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnUploadTime = MyBase.Columns("UploadTime")
            Me.columnSalespersonLogin = MyBase.Columns("SalespersonLogin")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqBatchID = New DataColumn("qBatchID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBatchID)
            Me.columnTradeFeed_ID = New DataColumn("TradeFeed_ID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeFeed_ID)
            Me.columnTransactionNumber = New DataColumn("TransactionNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionNumber)
            Me.columnSecurityProductKey = New DataColumn("SecurityProductKey", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurityProductKey)
            Me.columnAsOfTradeDate = New DataColumn("AsOfTradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsOfTradeDate)
            Me.columnRecordType = New DataColumn("RecordType", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordType)
            Me.columnTraderAccountName = New DataColumn("TraderAccountName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTraderAccountName)
            Me.columnSecurityIdentifier = New DataColumn("SecurityIdentifier", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurityIdentifier)
            Me.columnBuySellCoverShortFlag = New DataColumn("BuySellCoverShortFlag", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuySellCoverShortFlag)
            Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnSettlementDate = New DataColumn("SettlementDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettlementDate)
            Me.columnPrice = New DataColumn("Price", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnYield = New DataColumn("Yield", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYield)
            Me.columnTradeAmount = New DataColumn("TradeAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeAmount)
            Me.columnCustomerAccountCounterParty = New DataColumn("CustomerAccountCounterParty", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerAccountCounterParty)
            Me.columnSettlementAmount = New DataColumn("SettlementAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettlementAmount)
            Me.columnAccruedInterestRepoInterest = New DataColumn("AccruedInterestRepoInterest", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccruedInterestRepoInterest)
            Me.columnSettlementCurrencyRate = New DataColumn("SettlementCurrencyRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettlementCurrencyRate)
            Me.columnSeriesExchangeCode = New DataColumn("SeriesExchangeCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeriesExchangeCode)
            Me.columnTicker = New DataColumn("Ticker", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicker)
            Me.columnCouponStrikePrice = New DataColumn("CouponStrikePrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCouponStrikePrice)
            Me.columnSettlementCurrencyISOCode = New DataColumn("SettlementCurrencyISOCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettlementCurrencyISOCode)
            Me.columnMaturityDateExpirationDate = New DataColumn("MaturityDateExpirationDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDateExpirationDate)
            Me.columnDaysToMaturity = New DataColumn("DaysToMaturity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaysToMaturity)
            Me.columnPrincipalLoanAmount = New DataColumn("PrincipalLoanAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipalLoanAmount)
            Me.columnTransactionCosts_Id = New DataColumn("TransactionCosts_Id", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionCosts_Id)
            Me.columnType = New DataColumn("Type", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnMasterTicketNumber = New DataColumn("MasterTicketNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterTicketNumber)
            Me.columnTransactionType = New DataColumn("TransactionType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionType)
            Me.columnRemark = New DataColumn("Remark", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.columnUploadTime = New DataColumn("UploadTime", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploadTime)
            Me.columnSalespersonLogin = New DataColumn("SalespersonLogin", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalespersonLogin)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqBatchID, Me.columnTradeFeed_ID}, true))
            Me.columnqBatchID.AllowDBNull = false
            Me.columnqBatchID.MaxLength = 19
            Me.columnTradeFeed_ID.AllowDBNull = false
            Me.columnTradeFeed_ID.MaxLength = 50
            Me.columnTransactionNumber.AllowDBNull = false
            Me.columnTransactionNumber.MaxLength = 50
            Me.columnSecurityProductKey.AllowDBNull = false
            Me.columnAsOfTradeDate.AllowDBNull = false
            Me.columnRecordType.AllowDBNull = false
            Me.columnTraderAccountName.AllowDBNull = false
            Me.columnTraderAccountName.MaxLength = 50
            Me.columnSecurityIdentifier.AllowDBNull = false
            Me.columnSecurityIdentifier.MaxLength = 50
            Me.columnBuySellCoverShortFlag.AllowDBNull = false
            Me.columnBuySellCoverShortFlag.MaxLength = 50
            Me.columnTradeDate.AllowDBNull = false
            Me.columnSettlementDate.AllowDBNull = false
            Me.columnPrice.AllowDBNull = false
            Me.columnYield.AllowDBNull = false
            Me.columnTradeAmount.AllowDBNull = false
            Me.columnCustomerAccountCounterParty.AllowDBNull = false
            Me.columnCustomerAccountCounterParty.MaxLength = 20
            Me.columnSettlementAmount.AllowDBNull = false
            Me.columnAccruedInterestRepoInterest.AllowDBNull = false
            Me.columnSettlementCurrencyRate.AllowDBNull = false
            Me.columnSeriesExchangeCode.AllowDBNull = false
            Me.columnSeriesExchangeCode.MaxLength = 50
            Me.columnTicker.AllowDBNull = false
            Me.columnTicker.MaxLength = 50
            Me.columnCouponStrikePrice.AllowDBNull = false
            Me.columnSettlementCurrencyISOCode.AllowDBNull = false
            Me.columnSettlementCurrencyISOCode.MaxLength = 3
            Me.columnMaturityDateExpirationDate.AllowDBNull = false
            Me.columnDaysToMaturity.AllowDBNull = false
            Me.columnPrincipalLoanAmount.AllowDBNull = false
            Me.columnTransactionCosts_Id.AllowDBNull = false
            Me.columnTransactionCosts_Id.MaxLength = 50
            Me.columnType.AllowDBNull = false
            Me.columnType.MaxLength = 50
            Me.columnMasterTicketNumber.AllowDBNull = false
            Me.columnMasterTicketNumber.MaxLength = 50
            Me.columnTransactionType.AllowDBNull = false
            Me.columnTransactionType.MaxLength = 50
            Me.columnRemark.AllowDBNull = false
            Me.columnRemark.MaxLength = 50
            Me.columnUploadTime.AllowDBNull = false
            Me.columnSalespersonLogin.AllowDBNull = false
            Me.columnSalespersonLogin.MaxLength = 50
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFoIntBloombergAIMTrnRow() As FoIntBloombergAIMTrnRow
            Return CType(Me.NewRow,FoIntBloombergAIMTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New FoIntBloombergAIMTrnRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(FoIntBloombergAIMTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FoIntBloombergAIMTrnRowChanged(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FoIntBloombergAIMTrnRowChanging(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FoIntBloombergAIMTrnRowDeleted(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FoIntBloombergAIMTrnRowDeleting(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFoIntBloombergAIMTrnRow(ByVal row As FoIntBloombergAIMTrnRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As DsProGenFo = New DsProGenFo()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FoIntBloombergAIMTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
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
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FoCTMPositionTrnDataTable
        Inherits TypedTableBase(Of FoCTMPositionTrnRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoCTMPositionTrn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCTMIDColumn() As DataColumn
            Get
                Return Me.columnqCTMID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBlockIDColumn() As DataColumn
            Get
                Return Me.columnqBlockID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAllocationIDColumn() As DataColumn
            Get
                Return Me.columnqAllocationID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerBICColumn() As DataColumn
            Get
                Return Me.columnBrokerBIC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClientBICColumn() As DataColumn
            Get
                Return Me.columnClientBIC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DealPriceColumn() As DataColumn
            Get
                Return Me.columnDealPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleDateColumn() As DataColumn
            Get
                Return Me.columnSettleDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettCurrencyColumn() As DataColumn
            Get
                Return Me.columnSettCurrency
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
