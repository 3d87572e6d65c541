' Defines two typed tables nested in the DsProCshFo dataset: one holds cash placement slip rows
' addressed to a trustee, and the other holds cash pool funds. For the slip table, InitClass
' builds the column objects, adds them to the table in a fixed order and then applies the primary
' key, nullability and length rules. The row factory overrides make the base DataTable create
' typed rows. The change hooks pass each base row event on as a table-specific event that carries
' the typed row. GetTypedTableSchema supplies the XML schema for serialization and adds the
' dataset schema to the caller's set only when no byte-identical copy is already there. The fund
' table follows the same pattern, with column fields, constructors, typed column accessors and a
' typed indexer.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_CashService
    
    Partial Public Class DsProCshFo
        Inherits System.Data.DataSet
        
        Partial Public Class rptCshPlacementSlipToTrusteeDataTable
            Inherits System.Data.TypedTableBase(Of rptCshPlacementSlipToTrusteeRow)
            
            ''' <summary>
            ''' Each column is created, kept in its field so the typed accessors and row properties
            ''' can reach it, and appended to Columns. The append order sets the ordinals, so
            ''' qCshTrnID is ordinal 0 and Adjustment is the last. The rules set after the columns
            ''' are added apply to every row the table later accepts.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes this column, and every other column here, serialize as
                ' a child element of the row in DataSet XML rather than as an attribute.
                Me.columnqCshTrnID = New Global.System.Data.DataColumn("qCshTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCshTrnID)
                Me.columnSettleGroup = New Global.System.Data.DataColumn("SettleGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleGroup)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                ' qTranMethod is a Short, so assigned values must fit in -32768..32767, and larger
                ' numbers fail conversion. PrintPageFlag and PlaceFlag use the same type.
                Me.columnqTranMethod = New Global.System.Data.DataColumn("qTranMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTranMethod)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' Rate, and ExchgRateSF further down, are binary Double values, while the money
                ' columns such as MaturityPrinciple, FaceValue, Cost and the proceeds are Decimal
                ' and keep exact decimal digits.
                Me.columnRate = New Global.System.Data.DataColumn("Rate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRate)
                Me.columnMaturityPrinciple = New Global.System.Data.DataColumn("MaturityPrinciple", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityPrinciple)
                Me.columnFaceValue = New Global.System.Data.DataColumn("FaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFaceValue)
                Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCost)
                Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnLiquidityProceed = New Global.System.Data.DataColumn("LiquidityProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLiquidityProceed)
                Me.columnProceed = New Global.System.Data.DataColumn("Proceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProceed)
                ' TradeDate, ValueDate, PayDate and MaturityDate are all Date columns that a row
                ' must supply, because they are made non-nullable below.
                Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqCshType = New Global.System.Data.DataColumn("qCshType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCshType)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnSourceBankAccNo = New Global.System.Data.DataColumn("SourceBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSourceBankAccNo)
                Me.columnExchgRateSF = New Global.System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRateSF)
                Me.columnCustodianCode = New Global.System.Data.DataColumn("CustodianCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianCode)
                Me.columnCustodianFee = New Global.System.Data.DataColumn("CustodianFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFee)
                Me.columnUploaded = New Global.System.Data.DataColumn("Uploaded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploaded)
                Me.columnErrDesc = New Global.System.Data.DataColumn("ErrDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnErrDesc)
                Me.columnqOrderBreachID = New Global.System.Data.DataColumn("qOrderBreachID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqOrderBreachID)
                ' RolloverFlag and Tenor are stored as Integer. Nothing in this table restricts
                ' their range beyond that type.
                Me.columnRolloverFlag = New Global.System.Data.DataColumn("RolloverFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRolloverFlag)
                Me.columnTenor = New Global.System.Data.DataColumn("Tenor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTenor)
                Me.columnFIDealer = New Global.System.Data.DataColumn("FIDealer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFIDealer)
                Me.columnInterestRM = New Global.System.Data.DataColumn("InterestRM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInterestRM)
                Me.columnDealerKeyInDate = New Global.System.Data.DataColumn("DealerKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInDate)
                Me.columnDealerKeyInBy = New Global.System.Data.DataColumn("DealerKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnPrintPageFlag = New Global.System.Data.DataColumn("PrintPageFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrintPageFlag)
                Me.columnCPAccNo = New Global.System.Data.DataColumn("CPAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCPAccNo)
                Me.columnCPName = New Global.System.Data.DataColumn("CPName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCPName)
                Me.columnCPContactPerson = New Global.System.Data.DataColumn("CPContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCPContactPerson)
                Me.columnCPAddress = New Global.System.Data.DataColumn("CPAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCPAddress)
                Me.columnCPPostCode = New Global.System.Data.DataColumn("CPPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCPPostCode)
                Me.columnCPStateName = New Global.System.Data.DataColumn("CPStateName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCPStateName)
                Me.columnCPCityName = New Global.System.Data.DataColumn("CPCityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCPCityName)
                Me.columnTrusteeCode = New Global.System.Data.DataColumn("TrusteeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeCode)
                Me.columnTrusteeName = New Global.System.Data.DataColumn("TrusteeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeName)
                Me.columnTrusteeContactCP = New Global.System.Data.DataColumn("TrusteeContactCP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeContactCP)
                Me.columnTrusteeAddress = New Global.System.Data.DataColumn("TrusteeAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeAddress)
                Me.columnTrusteePostCode = New Global.System.Data.DataColumn("TrusteePostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteePostCode)
                Me.columnTrusteeCityName = New Global.System.Data.DataColumn("TrusteeCityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeCityName)
                Me.columnTrusteeStateName = New Global.System.Data.DataColumn("TrusteeStateName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeStateName)
                Me.columnSourceBankCode = New Global.System.Data.DataColumn("SourceBankCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSourceBankCode)
                Me.columnCshTypeDesc = New Global.System.Data.DataColumn("CshTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCshTypeDesc)
                Me.columnPlaceFlag = New Global.System.Data.DataColumn("PlaceFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPlaceFlag)
                ' Adjustment is the last column added and the only one made read-only further
                ' down. It is also one of the few columns left nullable.
                Me.columnAdjustment = New Global.System.Data.DataColumn("Adjustment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAdjustment)
                ' The final argument True makes this unique constraint the table's primary key on
                ' qCshTrnID. Rows.Find then works by that ID, and adding a second row with an
                ' existing ID throws a ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCshTrnID}, true))
                ' These columns have no default value, so a column marked AllowDBNull = false must
                ' be assigned before Rows.Add. Otherwise the add throws NoNullAllowedException.
                ' Only FundName, PrintPageFlag, CPStateName, CPCityName, TrusteeCode,
                ' TrusteeCityName, TrusteeStateName, PlaceFlag and Adjustment are left nullable.
                Me.columnqCshTrnID.AllowDBNull = false
                Me.columnqCshTrnID.Unique = true
                ' MaxLength is checked when a string is stored. A 20-character qCshTrnID is
                ' rejected with an ArgumentException, while a 19-character one is accepted.
                Me.columnqCshTrnID.MaxLength = 19
                Me.columnSettleGroup.AllowDBNull = false
                Me.columnSettleGroup.MaxLength = 50
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqTrnCode.AllowDBNull = false
                ' qTrnCode allows at most 2 characters. SettCurrency and qCshType allow 3, and
                ' Uploaded allows a single character.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqTranMethod.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnRate.AllowDBNull = false
                Me.columnMaturityPrinciple.AllowDBNull = false
                Me.columnFaceValue.AllowDBNull = false
                Me.columnCost.AllowDBNull = false
                Me.columnSettCurrency.AllowDBNull = false
                Me.columnSettCurrency.MaxLength = 3
                Me.columnLiquidityProceed.AllowDBNull = false
                Me.columnProceed.AllowDBNull = false
                Me.columnTradeDate.AllowDBNull = false
                Me.columnValueDate.AllowDBNull = false
                Me.columnPayDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnqCshType.AllowDBNull = false
                Me.columnqCshType.MaxLength = 3
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnSourceBankAccNo.AllowDBNull = false
                Me.columnSourceBankAccNo.MaxLength = 50
                Me.columnExchgRateSF.AllowDBNull = false
                Me.columnCustodianCode.AllowDBNull = false
                Me.columnCustodianCode.MaxLength = 20
                Me.columnCustodianFee.AllowDBNull = false
                Me.columnUploaded.AllowDBNull = false
                Me.columnUploaded.MaxLength = 1
                Me.columnErrDesc.AllowDBNull = false
                ' The limit here is Integer.MaxValue, so ErrDesc has no practical length cap. It
                ' is still non-nullable, though, so a row with no error needs an empty string
                ' rather than DBNull.
                Me.columnErrDesc.MaxLength = 2147483647
                Me.columnqOrderBreachID.AllowDBNull = false
                Me.columnqOrderBreachID.MaxLength = 19
                Me.columnRolloverFlag.AllowDBNull = false
                Me.columnTenor.AllowDBNull = false
                Me.columnFIDealer.AllowDBNull = false
                Me.columnFIDealer.MaxLength = 50
                Me.columnInterestRM.AllowDBNull = false
                Me.columnDealerKeyInDate.AllowDBNull = false
                Me.columnDealerKeyInBy.AllowDBNull = false
                Me.columnDealerKeyInBy.MaxLength = 20
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                ' FundName gets a length limit but keeps the default AllowDBNull of True, so rows
                ' may leave it unset.
                Me.columnFundName.MaxLength = 350
                Me.columnCPAccNo.AllowDBNull = false
                Me.columnCPAccNo.MaxLength = 20
                Me.columnCPName.AllowDBNull = false
                Me.columnCPName.MaxLength = 150
                Me.columnCPContactPerson.AllowDBNull = false
                Me.columnCPContactPerson.MaxLength = 250
                Me.columnCPAddress.AllowDBNull = false
                Me.columnCPAddress.MaxLength = 150
                Me.columnCPPostCode.AllowDBNull = false
                Me.columnCPPostCode.MaxLength = 16
                ' The counterparty and trustee city and state names, like TrusteeCode, are
                ' length-limited but may stay DBNull. The matching name, address and post code
                ' columns are required.
                Me.columnCPStateName.MaxLength = 50
                Me.columnCPCityName.MaxLength = 50
                Me.columnTrusteeCode.MaxLength = 20
                Me.columnTrusteeName.AllowDBNull = false
                Me.columnTrusteeName.MaxLength = 150
                Me.columnTrusteeContactCP.AllowDBNull = false
                Me.columnTrusteeContactCP.MaxLength = 250
                Me.columnTrusteeAddress.AllowDBNull = false
                Me.columnTrusteeAddress.MaxLength = 150
                Me.columnTrusteePostCode.AllowDBNull = false
                Me.columnTrusteePostCode.MaxLength = 16
                Me.columnTrusteeCityName.MaxLength = 50
                Me.columnTrusteeStateName.MaxLength = 50
                Me.columnSourceBankCode.AllowDBNull = false
                Me.columnSourceBankCode.MaxLength = 20
                Me.columnCshTypeDesc.AllowDBNull = false
                Me.columnCshTypeDesc.MaxLength = 50
                ' Making Adjustment read-only stops code that edits rows from changing it. Its
                ' values are expected to arrive with the rows when the table is filled or loaded.
                Me.columnAdjustment.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a new detached typed row that has the table's schema. The caller must fill
            ''' every non-nullable column before passing it to Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewrptCshPlacementSlipToTrusteeRow() As rptCshPlacementSlipToTrusteeRow
                ' NewRow goes through NewRowFromBuilder, which is overridden below, so this cast
                ' always gets a rptCshPlacementSlipToTrusteeRow.
                Return CType(Me.NewRow,rptCshPlacementSlipToTrusteeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base DataTable calls this whenever it needs a row object, including during
                ' fills and merges. That is why every row in this table is the typed class.
                Return New rptCshPlacementSlipToTrusteeRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' DataTable uses this type to allocate row arrays, for example for Select results.
                ' This lets those arrays be cast to the typed row array.
                Return GetType(rptCshPlacementSlipToTrusteeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so ordinary RowChanged subscribers are notified
                ' before the typed event is raised.
                MyBase.OnRowChanged(e)
                ' A VB event has a hidden XEvent backing field that is Nothing while no handler is
                ' attached. The check skips building event arguments in that case.
                If (Not (Me.rptCshPlacementSlipToTrusteeRowChangedEvent) Is Nothing) Then
                    ' The cast holds because NewRowFromBuilder creates every row in this table as
                    ' the typed class. e.Action tells handlers whether the change was an add,
                    ' change, commit or rollback.
                    RaiseEvent rptCshPlacementSlipToTrusteeRowChanged(Me, New rptCshPlacementSlipToTrusteeRowChangeEvent(CType(e.Row,rptCshPlacementSlipToTrusteeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' A handler that throws during the Changing event stops the pending change from
                ' being applied to the row.
                If (Not (Me.rptCshPlacementSlipToTrusteeRowChangingEvent) Is Nothing) Then
                    RaiseEvent rptCshPlacementSlipToTrusteeRowChanging(Me, New rptCshPlacementSlipToTrusteeRowChangeEvent(CType(e.Row,rptCshPlacementSlipToTrusteeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.rptCshPlacementSlipToTrusteeRowDeletedEvent) Is Nothing) Then
                    ' By the time this fires, the row is marked deleted. Handlers can then read
                    ' its values only through DataRowVersion.Original, because current-version
                    ' reads throw DeletedRowInaccessibleException.
                    RaiseEvent rptCshPlacementSlipToTrusteeRowDeleted(Me, New rptCshPlacementSlipToTrusteeRowChangeEvent(CType(e.Row,rptCshPlacementSlipToTrusteeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.rptCshPlacementSlipToTrusteeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent rptCshPlacementSlipToTrusteeRowDeleting(Me, New rptCshPlacementSlipToTrusteeRowChangeEvent(CType(e.Row,rptCshPlacementSlipToTrusteeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoverptCshPlacementSlipToTrusteeRow(ByVal row As rptCshPlacementSlipToTrusteeRow)
                ' Rows.Remove takes the row out of the table entirely instead of marking it
                ' Deleted. A later adapter update therefore sees no deletion for it, unlike a call
                ' to the row's Delete.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that describes this table to XML serialization. It is a
                ' sequence with an optional, repeatable inline XML Schema element and a required
                ' DiffGram element, plus fixed attributes naming the dataset namespace and the
                ' table type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset instance is created only to read its Namespace and serializable
                ' schema. No data is involved.
                Dim ds As DsProCshFo = New DsProCshFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 makes the DiffGram part mandatory, while the XML Schema part
                ' (MinOccurs 0) may be absent.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "rptCshPlacementSlipToTrusteeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Before adding the dataset schema, this checks whether the caller's set already
                ' holds schemas for the same target namespace. Repeated calls against one set
                ' therefore do not register the same schema twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1. Each candidate schema is
                        ' then written into s2 so the two can be compared as bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 so it can be reused for each candidate
                            ' schema in the namespace.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot hold identical schemas, so the
                            ' byte walk runs only when the lengths agree.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are read in step and the loop stops at the first
                                ' byte that differs or at the end of s1. The test below treats
                                ' reaching the end of s1 as a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' A matching schema is already registered, so the type is
                                    ' returned without touching the set. The Finally block still
                                    ' closes both streams.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Finally runs on every exit path, including the early Return inside the
                        ' loop, so both memory streams are closed whether or not a match was
                        ' found.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This point is reached when no identical schema was found, including when the
                ' namespace is not in the set at all. For example, the first call against an empty
                ' set adds the schema, and a second call against the same set finds the identical
                ' bytes and returns early.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class CashPoolFundDataTable
            Inherits System.Data.TypedTableBase(Of CashPoolFundRow)
            
            ''' <summary>
            ''' These column fields back the typed accessors below. They are assigned during
            ''' construction, through InitClass or InitVars, and are read, not replaced, afterwards.
            ''' </summary>
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnFundName As System.Data.DataColumn
            
            Private columnFundDesc As System.Data.DataColumn
            
            Private columnFundCurrency As System.Data.DataColumn
            
            Private columnPricingCurrency As System.Data.DataColumn
            
            Private columnPrice As System.Data.DataColumn
            
            Private columnGroupDesc As System.Data.DataColumn
            
            Private columnS_Name As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                ' The base constructor runs before the name is set, and InitClass runs before the
                ' table is used.
                MyBase.New
                Me.TableName = "CashPoolFund"
                ' BeginInit and EndInit bracket InitClass so that column and constraint setup is
                ' completed together at EndInit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, and Locale and Namespace after it, are copied only when the
                ' source table overrides its dataset's value. Otherwise the new table keeps
                ' inheriting them from whatever dataset it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two CultureInfo objects for the
                ' same culture count as equal.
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
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base serialization constructor restores the table from info. InitVars is
                ' called instead of the InitClass path used by the public constructor, so no
                ' second set of columns is added.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column accessors return the DataColumn objects themselves. Callers can use them
            ''' as column references, for example to read a row's value or to get the column's name
            ''' for a filter or sort.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FundDescColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFundDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FundCurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PricingCurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPricingCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PriceColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property GroupDescColumn() As System.Data.DataColumn
                Get
                    Return Me.columnGroupDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property S_NameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnS_Name
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) hides Count from designer property grids. The value is the same as
            ''' Rows.Count.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As CashPoolFundRow
                Get
                    ' Valid indexes run from 0 to Count - 1. Others make the Rows indexer throw.
                    ' The cast relies on every row in this table being a CashPoolFundRow.
                    Return CType(Me.Rows(index),CashPoolFundRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The typed counterpart of RowChanging for this table. Handlers receive the sender and
            ''' arguments defined by the CashPoolFundRowChangeEventHandler delegate.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event CashPoolFundRowChanging As CashPoolFundRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
