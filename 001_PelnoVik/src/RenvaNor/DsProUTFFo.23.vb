' Defines strongly typed tables for the DsProUTFFo DataSet. One table holds a fund and stock
' position with its currency, face value, price, market value, counterparty and dates; the other
' holds order transactions with their codes, dates, amounts, charges and approval details. Each
' table builds its columns once in InitClass and caches them in private fields. InitVars rebinds
' those fields by column name whenever a table instance is produced by Clone or deserialization.
' Rows are created through NewRow, which reaches NewRowFromBuilder, so every row is the typed row
' class. Base DataTable row events are re-raised as typed events, and GetTypedTableSchema hands
' the XML serializer a schema that registers the DataSet schema in the caller's set at most once
' per matching copy.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits DataSet
    
    Partial Public Class sp_UTFGetInterSwitchViewDataTable
        Inherits TypedTableBase(Of sp_UTFGetInterSwitchViewRow)
        
        ''' <summary>
        ''' Creates a row, fills all thirteen columns in one assignment and appends it to this
        ''' table, returning the attached row. If any value is rejected during the assignment, the
        ''' exception leaves before Rows.Add, so the table is unchanged and no half-filled row is
        ''' added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_UTFGetInterSwitchViewRow(ByVal qFundCode As String, ByVal FundName As String, ByVal qStockCode As String, ByVal StockName As String, ByVal PurchaseDate As Date, ByVal StockCurrency As String, ByVal UnitFaceValue As Decimal, ByVal PriceCurr As Double, ByVal MarketValueSC As Decimal, ByVal qMasterID As String, ByVal qCPCode As String, ByVal CPName As String, ByVal SettleDate As Date) As sp_UTFGetInterSwitchViewRow
            ' NewRow builds the row through the NewRowFromBuilder override below, so the cast to
            ' the typed row class cannot fail on this table.
            Dim rowsp_UTFGetInterSwitchViewRow As sp_UTFGetInterSwitchViewRow = CType(Me.NewRow,sp_UTFGetInterSwitchViewRow)
            ' The array order must match the column order set up in InitClass, because ItemArray
            ' is positional. For example, qFundCode goes to index 0 and SettleDate to index 12.
            ' Swapping two arguments would place values in the wrong columns, or fail when a value
            ' cannot be converted to the column type.
            Dim columnValuesArray() As Object = New Object() {qFundCode, FundName, qStockCode, StockName, PurchaseDate, StockCurrency, UnitFaceValue, PriceCurr, MarketValueSC, qMasterID, qCPCode, CPName, SettleDate}
            ' Each value is checked against its column as it is assigned. A DBNull in a column
            ' with AllowDBNull false is rejected. A string longer than MaxLength is rejected: for
            ' example, a four-character StockCurrency such as "ABCD" exceeds its limit of 3.
            rowsp_UTFGetInterSwitchViewRow.ItemArray = columnValuesArray
            ' Adding the row runs the row change events, including the typed ones raised below,
            ' and moves the row from Detached to the Added state.
            Me.Rows.Add(rowsp_UTFGetInterSwitchViewRow)
            Return rowsp_UTFGetInterSwitchViewRow
        End Function
        
        ''' <summary>
        ''' Returns a typed copy of this table's schema without its data. The base Clone obtains the
        ''' new instance from CreateInstance, so the cast to this class holds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As sp_UTFGetInterSwitchViewDataTable = CType(MyBase.Clone,sp_UTFGetInterSwitchViewDataTable)
            ' The base Clone builds the copy's columns itself, so the cached column fields must be
            ' looked up again by name. Otherwise the typed accessors on the copy would not refer
            ' to the copy's own columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base DataTable when it needs a fresh instance, such as during Clone, so
        ''' those copies keep this typed class instead of a plain DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New sp_UTFGetInterSwitchViewDataTable()
        End Function
        
        ''' <summary>
        ''' Points each cached column field at the column of the same name in the current Columns
        ''' collection. It does not create columns. A name that is absent yields Nothing for that
        ''' field, so renaming a column in InitClass without updating this method would leave a
        ''' field that is Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnPriceCurr = MyBase.Columns("PriceCurr")
            Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnCPName = MyBase.Columns("CPName")
            Me.columnSettleDate = MyBase.Columns("SettleDate")
        End Sub
        
        ''' <summary>
        ''' Builds the table's columns in a fixed order and then applies their constraints. The
        ''' order of the Columns.Add calls fixes each column's position, which both ItemArray in the
        ''' add method and schema output depend on. All columns are element-mapped, so they
        ''' serialize as child elements rather than attributes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnPriceCurr = New DataColumn("PriceCurr", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCurr)
            Me.columnMarketValueSC = New DataColumn("MarketValueSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueSC)
            Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnCPName = New DataColumn("CPName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPName)
            Me.columnSettleDate = New DataColumn("SettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            ' Every column except SettleDate refuses DBNull. For string columns, MaxLength caps
            ' the number of characters a value may hold.
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundName.AllowDBNull = false
            Me.columnFundName.MaxLength = 350
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnStockName.AllowDBNull = false
            Me.columnStockName.MaxLength = 200
            Me.columnPurchaseDate.AllowDBNull = false
            Me.columnStockCurrency.AllowDBNull = false
            ' StockCurrency is limited to three characters.
            Me.columnStockCurrency.MaxLength = 3
            Me.columnUnitFaceValue.AllowDBNull = false
            Me.columnPriceCurr.AllowDBNull = false
            Me.columnMarketValueSC.AllowDBNull = false
            Me.columnqMasterID.AllowDBNull = false
            Me.columnqMasterID.MaxLength = 100
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnCPName.AllowDBNull = false
            Me.columnCPName.MaxLength = 150
            ' SettleDate is the only column here that keeps AllowDBNull at its default, so it may
            ' be DBNull. Marked ReadOnly, it cannot be changed on a row once that row belongs to
            ' the table.
            Me.columnSettleDate.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a new detached row with this table's schema. It is not in Rows until it is
        ''' passed to Rows.Add, and the null checks on its columns apply at that point.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_UTFGetInterSwitchViewRow() As sp_UTFGetInterSwitchViewRow
            Return CType(Me.NewRow,sp_UTFGetInterSwitchViewRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this for every row it creates, which is what makes the rows from NewRow,
        ''' and those read from data sources, the typed row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New sp_UTFGetInterSwitchViewRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class its rows use.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(sp_UTFGetInterSwitchViewRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first so the plain RowChanged event fires before the typed one.
        ''' The typed event is raised only when a handler is attached, which avoids allocating event
        ''' arguments when nobody listens.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_UTFGetInterSwitchViewRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_UTFGetInterSwitchViewRowChanged(Me, New sp_UTFGetInterSwitchViewRowChangeEvent(CType(e.Row,sp_UTFGetInterSwitchViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed. The typed handlers receive the same row and action
        ''' as the base RowChanging event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_UTFGetInterSwitchViewRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_UTFGetInterSwitchViewRowChanging(Me, New sp_UTFGetInterSwitchViewRowChangeEvent(CType(e.Row,sp_UTFGetInterSwitchViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a delete. The row is still passed to the handlers, but in the Deleted state
        ''' its current values can no longer be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_UTFGetInterSwitchViewRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_UTFGetInterSwitchViewRowDeleted(Me, New sp_UTFGetInterSwitchViewRowChangeEvent(CType(e.Row,sp_UTFGetInterSwitchViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a delete, while the row's values are still readable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_UTFGetInterSwitchViewRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_UTFGetInterSwitchViewRowDeleting(Me, New sp_UTFGetInterSwitchViewRowChangeEvent(CType(e.Row,sp_UTFGetInterSwitchViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row from the table at once, rather than marking it Deleted as
        ''' Row.Delete does. No pending delete remains afterwards for a later update to act on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_UTFGetInterSwitchViewRow(ByVal row As sp_UTFGetInterSwitchViewRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type used when this table is serialized on its own. The type
        ''' accepts any content from the XML Schema namespace followed by diffgram content. It
        ''' carries fixed namespace and tableTypeName attributes that identify the DataSet namespace
        ''' and this class. As a side effect it adds the full DataSet schema to xs, unless xs
        ''' already holds a byte-identical copy under the same target namespace.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance is created only to read its Namespace and serializable
            ' schema.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            ' The inline schema may appear zero or more times; MaxOccurs at Decimal.MaxValue
            ' stands for unbounded. Lax processing validates it only where a matching declaration
            ' is known.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The diffgram block must appear at least once. MaxOccurs is left at its default.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_UTFGetInterSwitchViewDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' This is the schema that is compared against entries already in xs and, when none
            ' match, added to it.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison runs only when xs already has schemas for this target namespace.
            ' Otherwise the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once, and each candidate in xs is
                    ' serialized into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate so that bytes from the previous
                        ' candidate do not remain in it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot hold the same bytes, so the byte
                        ' loop is skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first differing byte or
                            ' at the end of s1. The loop body is empty because ReadByte advances
                            ' both positions.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means that a candidate with the same bytes is
                            ' already in xs, so the method returns without adding a second copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both memory streams are closed on every path, including the early return
                    ' inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schemas for the namespace or none of them matched byte for
            ' byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_UTFGetOrderDetailsDataTable
        Inherits TypedTableBase(Of sp_UTFGetOrderDetailsRow)
        
        ''' <summary>
        ''' Each column field below caches one DataColumn of this table, so that the typed column
        ''' properties and row accessors avoid a lookup by name. They are filled when the columns
        ''' are built and rebound by InitVars after deserialization.
        ''' </summary>
        Private columnqUTFTrnID As DataColumn
        
        Private columnqUTFOrderID As DataColumn
        
        Private columnqTrnCode As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnqStockCode As DataColumn
        
        Private columnqAgentCode As DataColumn
        
        Private columnqCampaignCode As DataColumn
        
        Private columnqChargeCode As DataColumn
        
        Private columnTradeDate As DataColumn
        
        Private columnValueDate As DataColumn
        
        Private columnExpSettleDate As DataColumn
        
        Private columnSettleDate As DataColumn
        
        Private columnSettleMethod As DataColumn
        
        Private columnqBankAccNo As DataColumn
        
        Private columnqCPCode As DataColumn
        
        Private columnReconKey As DataColumn
        
        Private columnOrderCurr As DataColumn
        
        Private columnOrderUnit As DataColumn
        
        Private columnOrderProceed As DataColumn
        
        Private columnOrderExRate As DataColumn
        
        Private columnTranPrice As DataColumn
        
        Private columnTranUnit As DataColumn
        
        Private columnGrossProceed As DataColumn
        
        Private columnTranCost As DataColumn
        
        Private columnNetProceed As DataColumn
        
        Private columnNetInvAmt As DataColumn
        
        Private columnUpfrontRate As DataColumn
        
        Private columnUpfrontCharge As DataColumn
        
        Private columnCpgUpFrAmt As DataColumn
        
        Private columnUpfrontRebate As DataColumn
        
        Private columnBankCharges As DataColumn
        
        Private columnGSTAmount As DataColumn
        
        Private columnBaseCommRate As DataColumn
        
        Private columnBaseCommAmt As DataColumn
        
        Private columnCpgCommAmt As DataColumn
        
        Private columnCommAdj As DataColumn
        
        Private columnSwitchFee As DataColumn
        
        Private columnTransferFee As DataColumn
        
        Private columnExchgRateSF As DataColumn
        
        Private columnFCNetProceed As DataColumn
        
        Private columnThirdPartyRefId As DataColumn
        
        Private columnEPFTransactionCode As DataColumn
        
        Private columnReleaseControl As DataColumn
        
        Private columnFullRedemption As DataColumn
        
        Private columnRemarks As DataColumn
        
        Private columnUploaded As DataColumn
        
        Private columnErrDesc As DataColumn
        
        Private columnqBreachID As DataColumn
        
        Private columnqApprovalID As DataColumn
        
        Private columnApprovedDate As DataColumn
        
        Private columnqUTFGroupID As DataColumn
        
        Private columnqOrderBreachID As DataColumn
        
        Private columnExcludeCost As DataColumn
        
        Private columnSettleGroup As DataColumn
        
        Private columnPRSContributeType As DataColumn
        
        Private columnSwitchType As DataColumn
        
        Private columnSwithcInPerc As DataColumn
        
        Private columnRptSendStatus As DataColumn
        
        Private columnDealerKeyInDate As DataColumn
        
        Private columnDealerKeyInBy As DataColumn
        
        Private columnCancelDate As DataColumn
        
        Private columnCancelBy As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        Private columnFundName As DataColumn
        
        Private columnFundPrefixMap As DataColumn
        
        Private columnStockName As DataColumn
        
        ''' <summary>
        ''' Creates an empty order-details table with its full column set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_UTFGetOrderDetails"
            ' BeginInit and EndInit bracket the column setup, so that the table treats it as one
            ' initialization step and applies deferred settings when EndInit runs.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Creates an instance that copies the table-level settings of an existing table, without
        ''' copying its columns or rows. The source table must belong to a DataSet, because its
        ''' settings are compared with those of table.DataSet.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. When they match, the new table keeps following whatever DataSet
            ' it later joins, rather than fixing the value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, which is the culture name, so two
            ' different CultureInfo objects for the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. The base constructor restores the columns and rows from the
        ''' serialized data. InitVars then rebinds the cached fields to those restored columns,
        ''' because InitClass is not run on this path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns the cached DataColumn for use in Select filters, sort
        ''' expressions, data binding or change tracking by column. The value is Nothing only if the
        ''' field was never bound.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFTrnIDColumn() As DataColumn
            Get
                Return Me.columnqUTFTrnID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFOrderIDColumn() As DataColumn
            Get
                Return Me.columnqUTFOrderID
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
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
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
        Public ReadOnly Property qAgentCodeColumn() As DataColumn
            Get
                Return Me.columnqAgentCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCampaignCodeColumn() As DataColumn
            Get
                Return Me.columnqCampaignCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qChargeCodeColumn() As DataColumn
            Get
                Return Me.columnqChargeCode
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
        Public ReadOnly Property ValueDateColumn() As DataColumn
            Get
                Return Me.columnValueDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExpSettleDateColumn() As DataColumn
            Get
                Return Me.columnExpSettleDate
            End Get
        End Property
        
        ''' <summary>
        ''' SettleDate here belongs to the order-details table and is a separate column from the
        ''' SettleDate column of the inter-switch view table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleDateColumn() As DataColumn
            Get
                Return Me.columnSettleDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleMethodColumn() As DataColumn
            Get
                Return Me.columnSettleMethod
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As DataColumn
            Get
                Return Me.columnqBankAccNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReconKeyColumn() As DataColumn
            Get
                Return Me.columnReconKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderCurrColumn() As DataColumn
            Get
                Return Me.columnOrderCurr
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderUnitColumn() As DataColumn
            Get
                Return Me.columnOrderUnit
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderProceedColumn() As DataColumn
            Get
                Return Me.columnOrderProceed
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderExRateColumn() As DataColumn
            Get
                Return Me.columnOrderExRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranPriceColumn() As DataColumn
            Get
                Return Me.columnTranPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranUnitColumn() As DataColumn
            Get
                Return Me.columnTranUnit
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GrossProceedColumn() As DataColumn
            Get
                Return Me.columnGrossProceed
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranCostColumn() As DataColumn
            Get
                Return Me.columnTranCost
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetProceedColumn() As DataColumn
            Get
                Return Me.columnNetProceed
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetInvAmtColumn() As DataColumn
            Get
                Return Me.columnNetInvAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpfrontRateColumn() As DataColumn
            Get
                Return Me.columnUpfrontRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpfrontChargeColumn() As DataColumn
            Get
                Return Me.columnUpfrontCharge
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpgUpFrAmtColumn() As DataColumn
            Get
                Return Me.columnCpgUpFrAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpfrontRebateColumn() As DataColumn
            Get
                Return Me.columnUpfrontRebate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankChargesColumn() As DataColumn
            Get
                Return Me.columnBankCharges
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTAmountColumn() As DataColumn
            Get
                Return Me.columnGSTAmount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseCommRateColumn() As DataColumn
            Get
                Return Me.columnBaseCommRate
            End Get
        End Property
        
        ''' <summary>
        ''' As with every column property, the field behind it is reassigned by InitVars after Clone
        ''' or deserialization. A caller holding an earlier reference therefore keeps pointing at
        ''' the column of the instance it came from.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseCommAmtColumn() As DataColumn
            Get
                Return Me.columnBaseCommAmt
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
