' A typed ADO.NET DataSet holding two tables of matching-process transaction rows. Each row has an
' ID, fund, counterparty, agent and stock codes, three dates, unit and money amounts, rates and
' names. The first table's members add, find, clone and remove rows. Its framework overrides make
' sure every row the table creates is the typed row class, and turn the base row events into typed
' events. Its shared schema method feeds the XML serializer, adding the DataSet schema to the
' caller's set only once. The second table keeps one private field per column, fills those fields
' in its constructors, and exposes each column through a read-only property.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spUTFMatchingProcessDataTable
        Inherits Global.System.Data.TypedTableBase(Of spUTFMatchingProcessRow)
        
        ''' <summary>
        ''' Creates a typed row through NewRow and loads all 33 values in one ItemArray assignment
        ''' before attaching the row. The array order must match the order in which InitClass adds
        ''' columns: the first value goes to qUTFTrnID and the last to qCampaignCode. Reordering
        ''' either list silently puts values in the wrong columns, or fails the type conversion,
        ''' such as a name landing in a Date column. Rows.Add throws if qUTFTrnID repeats an
        ''' existing row's ID, because of the unique primary-key constraint. On failure the row is
        ''' not left in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspUTFMatchingProcessRow(ByVal qUTFTrnID As String, ByVal qFundCode As String, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal SettleDate As Date, ByVal qCPCode As String, ByVal qAgentCode As String, ByVal qTrnCode As String, ByVal qStockCode As String, ByVal TranUnit As Decimal, ByVal GrossProceed As Decimal, ByVal NetProceed As Decimal, ByVal NetInvAmt As Decimal, ByVal UpfrontRate As Double, ByVal UpfrontCharge As Decimal, ByVal UpfrontRebate As Decimal, ByVal BankCharges As Decimal, ByVal GSTAmount As Decimal, ByVal CpgUpFrAmt As Decimal, ByVal BaseCommAmt As Decimal, ByVal BaseCommRate As Double, ByVal CommAdj As Decimal, ByVal CpgCommAmt As Decimal, ByVal TranPrice As Double, ByVal FundName As String, ByVal StockName As String, ByVal ServiceFee As Decimal, ByVal PRSSplit As Integer, ByVal PRSOriUTFID As String, ByVal PRSAccType As String, ByVal SettleCurrency As String, ByVal UnitRounding As Integer, ByVal qCampaignCode As String) As spUTFMatchingProcessRow
            ' The cast succeeds only because NewRowFromBuilder returns spUTFMatchingProcessRow for
            ' every row this table builds.
            Dim rowspUTFMatchingProcessRow As spUTFMatchingProcessRow = CType(Me.NewRow,spUTFMatchingProcessRow)
            Dim columnValuesArray() As Object = New Object() {qUTFTrnID, qFundCode, TradeDate, ValueDate, SettleDate, qCPCode, qAgentCode, qTrnCode, qStockCode, TranUnit, GrossProceed, NetProceed, NetInvAmt, UpfrontRate, UpfrontCharge, UpfrontRebate, BankCharges, GSTAmount, CpgUpFrAmt, BaseCommAmt, BaseCommRate, CommAdj, CpgCommAmt, TranPrice, FundName, StockName, ServiceFee, PRSSplit, PRSOriUTFID, PRSAccType, SettleCurrency, UnitRounding, qCampaignCode}
            rowspUTFMatchingProcessRow.ItemArray = columnValuesArray
            ' Constraints are checked here, not when ItemArray is set, so a duplicate or missing
            ' qUTFTrnID surfaces as an exception from this call.
            Me.Rows.Add(rowspUTFMatchingProcessRow)
            Return rowspUTFMatchingProcessRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by its single-column primary key, which InitClass declares on qUTFTrnID.
        ''' Returns Nothing when no row has that ID. The key array has exactly one element because
        ''' the key has exactly one column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqUTFTrnID(ByVal qUTFTrnID As String) As spUTFMatchingProcessRow
            Return CType(Me.Rows.Find(New Object() {qUTFTrnID}),spUTFMatchingProcessRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance built by CreateInstance. The new
        ''' object's private column fields are still unset, so InitVars must run before any typed
        ''' column property or row accessor is used on the copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spUTFMatchingProcessDataTable = CType(MyBase.Clone,spUTFMatchingProcessDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this when it needs a blank table of the same kind, as Clone does,
        ''' so copies stay typed rather than plain DataTable objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spUTFMatchingProcessDataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds each private column field to the column of the same name already present in the
        ''' collection, for tables whose columns were built elsewhere, such as by Clone. A name
        ''' missing from the collection leaves its field as Nothing, so renaming a column in
        ''' InitClass requires the same change here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqUTFTrnID = MyBase.Columns("qUTFTrnID")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnSettleDate = MyBase.Columns("SettleDate")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnqAgentCode = MyBase.Columns("qAgentCode")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnTranUnit = MyBase.Columns("TranUnit")
            Me.columnGrossProceed = MyBase.Columns("GrossProceed")
            Me.columnNetProceed = MyBase.Columns("NetProceed")
            Me.columnNetInvAmt = MyBase.Columns("NetInvAmt")
            Me.columnUpfrontRate = MyBase.Columns("UpfrontRate")
            Me.columnUpfrontCharge = MyBase.Columns("UpfrontCharge")
            Me.columnUpfrontRebate = MyBase.Columns("UpfrontRebate")
            Me.columnBankCharges = MyBase.Columns("BankCharges")
            Me.columnGSTAmount = MyBase.Columns("GSTAmount")
            Me.columnCpgUpFrAmt = MyBase.Columns("CpgUpFrAmt")
            Me.columnBaseCommAmt = MyBase.Columns("BaseCommAmt")
            Me.columnBaseCommRate = MyBase.Columns("BaseCommRate")
            Me.columnCommAdj = MyBase.Columns("CommAdj")
            Me.columnCpgCommAmt = MyBase.Columns("CpgCommAmt")
            Me.columnTranPrice = MyBase.Columns("TranPrice")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnServiceFee = MyBase.Columns("ServiceFee")
            Me.columnPRSSplit = MyBase.Columns("PRSSplit")
            Me.columnPRSOriUTFID = MyBase.Columns("PRSOriUTFID")
            Me.columnPRSAccType = MyBase.Columns("PRSAccType")
            Me.columnSettleCurrency = MyBase.Columns("SettleCurrency")
            Me.columnUnitRounding = MyBase.Columns("UnitRounding")
            Me.columnqCampaignCode = MyBase.Columns("qCampaignCode")
        End Sub
        
        ''' <summary>
        ''' Builds the schema from scratch in a fixed order; that order is the ItemArray order
        ''' AddspUTFMatchingProcessRow relies on. Each column maps to an XML element. Money and unit
        ''' columns are Decimal, while the three rate and price columns are Double, so those three
        ''' carry binary floating-point rounding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqUTFTrnID = New Global.System.Data.DataColumn("qUTFTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFTrnID)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnTranUnit = New Global.System.Data.DataColumn("TranUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranUnit)
            Me.columnGrossProceed = New Global.System.Data.DataColumn("GrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossProceed)
            Me.columnNetProceed = New Global.System.Data.DataColumn("NetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetProceed)
            Me.columnNetInvAmt = New Global.System.Data.DataColumn("NetInvAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetInvAmt)
            Me.columnUpfrontRate = New Global.System.Data.DataColumn("UpfrontRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontRate)
            Me.columnUpfrontCharge = New Global.System.Data.DataColumn("UpfrontCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontCharge)
            Me.columnUpfrontRebate = New Global.System.Data.DataColumn("UpfrontRebate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontRebate)
            Me.columnBankCharges = New Global.System.Data.DataColumn("BankCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankCharges)
            Me.columnGSTAmount = New Global.System.Data.DataColumn("GSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAmount)
            Me.columnCpgUpFrAmt = New Global.System.Data.DataColumn("CpgUpFrAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpgUpFrAmt)
            Me.columnBaseCommAmt = New Global.System.Data.DataColumn("BaseCommAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCommAmt)
            Me.columnBaseCommRate = New Global.System.Data.DataColumn("BaseCommRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCommRate)
            Me.columnCommAdj = New Global.System.Data.DataColumn("CommAdj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommAdj)
            Me.columnCpgCommAmt = New Global.System.Data.DataColumn("CpgCommAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpgCommAmt)
            Me.columnTranPrice = New Global.System.Data.DataColumn("TranPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPrice)
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnServiceFee = New Global.System.Data.DataColumn("ServiceFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceFee)
            Me.columnPRSSplit = New Global.System.Data.DataColumn("PRSSplit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRSSplit)
            Me.columnPRSOriUTFID = New Global.System.Data.DataColumn("PRSOriUTFID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRSOriUTFID)
            Me.columnPRSAccType = New Global.System.Data.DataColumn("PRSAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRSAccType)
            Me.columnSettleCurrency = New Global.System.Data.DataColumn("SettleCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleCurrency)
            Me.columnUnitRounding = New Global.System.Data.DataColumn("UnitRounding", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitRounding)
            Me.columnqCampaignCode = New Global.System.Data.DataColumn("qCampaignCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCampaignCode)
            ' The last argument marks this unique constraint as the primary key, which makes
            ' Rows.Find in FindByqUTFTrnID possible and rejects a second row with the same ID.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqUTFTrnID}, true))
            ' With nulls disallowed and uniqueness set, every stored row has a distinct, non-null
            ' qUTFTrnID.
            Me.columnqUTFTrnID.AllowDBNull = false
            Me.columnqUTFTrnID.Unique = true
            ' String length limits per column; a string longer than its column's MaxLength is
            ' refused when set on a row. PRSOriUTFID below uses the same limit as qUTFTrnID.
            Me.columnqUTFTrnID.MaxLength = 19
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCPCode.MaxLength = 15
            Me.columnqAgentCode.MaxLength = 15
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqStockCode.MaxLength = 50
            ' FundName and StockName are the only columns besides the ID that refuse DBNull. A row
            ' that leaves either unset cannot be added.
            Me.columnFundName.AllowDBNull = false
            Me.columnFundName.MaxLength = 350
            Me.columnStockName.AllowDBNull = false
            Me.columnStockName.MaxLength = 200
            Me.columnPRSOriUTFID.MaxLength = 19
            Me.columnPRSAccType.MaxLength = 2
            Me.columnSettleCurrency.MaxLength = 3
            Me.columnqCampaignCode.MaxLength = 15
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with default values. It joins the table, and is checked against
        ''' the constraints, only when the caller passes it to Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspUTFMatchingProcessRow() As spUTFMatchingProcessRow
            Return CType(Me.NewRow,spUTFMatchingProcessRow)
        End Function
        
        ''' <summary>
        ''' The framework calls this for every new row, including those made during Fill, Merge or
        ''' XML loading, so all rows in the table are spUTFMatchingProcessRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spUTFMatchingProcessRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row type this table produces, for internal code that creates
        ''' row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spUTFMatchingProcessRow)
        End Function
        
        ''' <summary>
        ''' Runs base handling first, then raises the typed event only if a handler is attached, so
        ''' no event-args object is built when nobody listens. The cast on e.Row is safe because
        ''' every row comes from NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spUTFMatchingProcessRowChangedEvent) Is Nothing) Then
                RaiseEvent spUTFMatchingProcessRowChanged(Me, New spUTFMatchingProcessRowChangeEvent(CType(e.Row,spUTFMatchingProcessRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, but raised before the change is committed. A handler that
        ''' throws here stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spUTFMatchingProcessRowChangingEvent) Is Nothing) Then
                RaiseEvent spUTFMatchingProcessRowChanging(Me, New spUTFMatchingProcessRowChangeEvent(CType(e.Row,spUTFMatchingProcessRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the row has been deleted; the typed wrapper still passes the same row
        ''' instance and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spUTFMatchingProcessRowDeletedEvent) Is Nothing) Then
                RaiseEvent spUTFMatchingProcessRowDeleted(Me, New spUTFMatchingProcessRowChangeEvent(CType(e.Row,spUTFMatchingProcessRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, both for Delete and for removal through
        ''' RemovespUTFMatchingProcessRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spUTFMatchingProcessRowDeletingEvent) Is Nothing) Then
                RaiseEvent spUTFMatchingProcessRowDeleting(Me, New spUTFMatchingProcessRowChangeEvent(CType(e.Row,spUTFMatchingProcessRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection rather than marking it Deleted.
        ''' Afterwards, a data adapter update has no deleted row for it and sends no DELETE.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespUTFMatchingProcessRow(ByVal row As spUTFMatchingProcessRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Called by the XML serializer through the schema-provider attribute on the table class.
        ''' It returns a complex type that allows any XSD elements followed by a required diffgram
        ''' element, and fixes the namespace and table-type attributes. As a side effect, it adds
        ''' the whole DataSet's schema to xs, unless an identical schema for that namespace is
        ''' already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance is built on each call, only to read its Namespace and
            ' its serializable schema.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' Zero to unbounded occurrences of XSD content, so inline schema is optional.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 means the diffgram element is required; MaxOccurs keeps its default of
            ' one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spUTFMatchingProcessDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas under the same target namespace, each one is
            ' serialized and compared byte for byte with this DataSet's schema, so an identical
            ' one is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated before each schema
                        ' is written into it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot match, so the byte scan runs only
                        ' when the lengths agree.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per pass and stops at the end of s1
                            ' or at the first pair that differs. The body is empty because the
                            ' work happens in the condition.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means the scan found no difference, so the
                            ' existing schema is reused and nothing is added.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every exit, including the early Return inside the
                    ' loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no stored schema matched byte for byte. xs
            ' then gains this DataSet's schema.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spUTFMatchingProcessEditDataTable
        Inherits Global.System.Data.TypedTableBase(Of spUTFMatchingProcessEditRow)
        
        ''' <summary>
        ''' One cached reference per column, filled either by the parameterless constructor through
        ''' InitClass or after deserialization through InitVars. Field order has no effect on column
        ''' order. This table has no field for PRSSplit or PRSAccType, unlike
        ''' spUTFMatchingProcessDataTable.
        ''' </summary>
        Private columnqUTFTrnID As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnTradeDate As Global.System.Data.DataColumn
        
        Private columnValueDate As Global.System.Data.DataColumn
        
        Private columnSettleDate As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnqAgentCode As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnTranUnit As Global.System.Data.DataColumn
        
        Private columnGrossProceed As Global.System.Data.DataColumn
        
        Private columnNetProceed As Global.System.Data.DataColumn
        
        Private columnNetInvAmt As Global.System.Data.DataColumn
        
        Private columnUpfrontRate As Global.System.Data.DataColumn
        
        Private columnUpfrontCharge As Global.System.Data.DataColumn
        
        Private columnUpfrontRebate As Global.System.Data.DataColumn
        
        Private columnBankCharges As Global.System.Data.DataColumn
        
        Private columnGSTAmount As Global.System.Data.DataColumn
        
        Private columnCpgUpFrAmt As Global.System.Data.DataColumn
        
        Private columnBaseCommAmt As Global.System.Data.DataColumn
        
        Private columnBaseCommRate As Global.System.Data.DataColumn
        
        Private columnCommAdj As Global.System.Data.DataColumn
        
        Private columnCpgCommAmt As Global.System.Data.DataColumn
        
        Private columnTranPrice As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' StockName, FundName and the other fields declared from here on follow a different order
        ''' from the first table's list; this only matters when comparing the two classes by
        ''' position.
        ''' </summary>
        Private columnStockName As Global.System.Data.DataColumn
        
        Private columnUnitRounding As Global.System.Data.DataColumn
        
        Private columnqCampaignCode As Global.System.Data.DataColumn
        
        Private columnFundName As Global.System.Data.DataColumn
        
        Private columnSettleCurrency As Global.System.Data.DataColumn
        
        Private columnServiceFee As Global.System.Data.DataColumn
        
        Private columnPRSOriUTFID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before the columns exist. BeginInit and EndInit bracket InitClass so
        ''' that constraint and expression checks run once, after all columns are in place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spUTFMatchingProcessEdit"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing untyped table without creating any columns.
        ''' The table must belong to a DataSet, since its DataSet settings are read; a table with no
        ''' DataSet throws a NullReferenceException here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. A table that simply inherits keeps inheriting from whichever
            ' DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, the culture name, so two distinct
            ' CultureInfo objects for the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, since they have no
            ' DataSet-level value to inherit.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores columns, constraints and rows from the serialized data.
        ''' InitVars then points the private fields at those restored columns, because InitClass
        ''' does not run on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column accessors return the cached field, so no name lookup happens per call. Each
        ''' returns Nothing until InitClass or InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFTrnIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqUTFTrnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAgentCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranUnit
            End Get
        End Property
        
        ''' <summary>
        ''' Like the other accessors, it returns the same DataColumn object the table holds, so
        ''' changes made through it, such as to MaxLength or AllowDBNull, apply to the live table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GrossProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrossProceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetProceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetInvAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetInvAmt
            End Get
        End Property
        
        ''' <summary>
        ''' UpfrontRate's column type is fixed where columns are created; code reading values
        ''' through this column must use the type stored there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpfrontRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpfrontRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpfrontChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpfrontCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpfrontRebateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpfrontRebate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankChargesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankCharges
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpgUpFrAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpgUpFrAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseCommAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseCommAmt
            End Get
        End Property
        
        ''' <summary>
        ''' Rate column accessor; the column it returns is Nothing on a table whose schema lacks a
        ''' BaseCommRate column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseCommRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseCommRate
            End Get
        End Property
        
        ''' <summary>
        ''' Last accessor in this class; it follows the same caching rule as the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CommAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommAdj
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
