' Defines two typed DataTable classes nested in the DsProUTFFo DataSet. The first holds a
' 31-column row keyed on qUTFTrnID and offers typed add, find, remove and clone, and turns the
' base table's row notifications into typed events. InitClass builds the columns and constraints
' of a new table, and InitVars later rebinds the column fields by name after a clone or
' deserialization, so the two must use the same column names. GetTypedTableSchema gives
' serializers an XML schema type and adds the dataset's schema to the caller's schema set unless
' it finds a matching copy there. The second table shows its constructors, the RecCount column
' accessor, a row count and a typed indexer.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits DataSet
    
    Partial Public Class spUTFMatchingProcessEditDataTable
        Inherits TypedTableBase(Of spUTFMatchingProcessEditRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting after the base RowDeleting event, while the row still holds
        ''' its current values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUTFMatchingProcessEditRowDeleting As spUTFMatchingProcessEditRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the row is in the Deleted state. Handlers that read its
        ''' columns must ask for DataRowVersion.Original, because reading current values of a
        ''' deleted row throws.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUTFMatchingProcessEditRowDeleted As spUTFMatchingProcessEditRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspUTFMatchingProcessEditRow(ByVal row As spUTFMatchingProcessEditRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspUTFMatchingProcessEditRow( _
                    ByVal qUTFTrnID As String,  _
                    ByVal qFundCode As String,  _
                    ByVal TradeDate As Date,  _
                    ByVal ValueDate As Date,  _
                    ByVal SettleDate As Date,  _
                    ByVal qCPCode As String,  _
                    ByVal qAgentCode As String,  _
                    ByVal qTrnCode As String,  _
                    ByVal qStockCode As String,  _
                    ByVal TranUnit As Decimal,  _
                    ByVal GrossProceed As Decimal,  _
                    ByVal NetProceed As Decimal,  _
                    ByVal NetInvAmt As Decimal,  _
                    ByVal UpfrontRate As Double,  _
                    ByVal UpfrontCharge As Decimal,  _
                    ByVal UpfrontRebate As Decimal,  _
                    ByVal BankCharges As Decimal,  _
                    ByVal GSTAmount As Decimal,  _
                    ByVal CpgUpFrAmt As Decimal,  _
                    ByVal BaseCommAmt As Decimal,  _
                    ByVal BaseCommRate As Double,  _
                    ByVal CommAdj As Double,  _
                    ByVal CpgCommAmt As Decimal,  _
                    ByVal TranPrice As Double,  _
                    ByVal StockName As String,  _
                    ByVal UnitRounding As Integer,  _
                    ByVal qCampaignCode As String,  _
                    ByVal FundName As String,  _
                    ByVal SettleCurrency As String,  _
                    ByVal ServiceFee As Decimal,  _
                    ByVal PRSOriUTFID As String) As spUTFMatchingProcessEditRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row holds. The row
            ' stays detached until Rows.Add.
            Dim rowspUTFMatchingProcessEditRow As spUTFMatchingProcessEditRow = CType(Me.NewRow,spUTFMatchingProcessEditRow)
            ' ItemArray assigns by position, so this order must match the order in which InitClass
            ' adds the columns. For example, TradeDate is third here and third in InitClass.
            ' Reordering either list puts values in the wrong columns or fails type conversion,
            ' such as a Date landing in a Decimal column.
            Dim columnValuesArray() As Object = New Object() {qUTFTrnID, qFundCode, TradeDate, ValueDate, SettleDate, qCPCode, qAgentCode, qTrnCode, qStockCode, TranUnit, GrossProceed, NetProceed, NetInvAmt, UpfrontRate, UpfrontCharge, UpfrontRebate, BankCharges, GSTAmount, CpgUpFrAmt, BaseCommAmt, BaseCommRate, CommAdj, CpgCommAmt, TranPrice, StockName, UnitRounding, qCampaignCode, FundName, SettleCurrency, ServiceFee, PRSOriUTFID}
            rowspUTFMatchingProcessEditRow.ItemArray = columnValuesArray
            ' Adding enforces the unique key on qUTFTrnID. If the add throws, the row is not in
            ' Rows and is not returned.
            Me.Rows.Add(rowspUTFMatchingProcessEditRow)
            ' The returned row is already attached, so later edits to it raise the row-change
            ' events.
            Return rowspUTFMatchingProcessEditRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqUTFTrnID(ByVal qUTFTrnID As String) As spUTFMatchingProcessEditRow
            ' Rows.Find searches the primary key that Constraint1 sets in InitClass and returns
            ' Nothing when no row matches. String matching follows the table's CaseSensitive
            ' setting, so with it False, a key that differs only in letter case finds the row.
            Return CType(Me.Rows.Find(New Object() {qUTFTrnID}),spUTFMatchingProcessEditRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies only the schema, not the rows, into an instance from
            ' CreateInstance, so the result is already this typed class.
            Dim cln As spUTFMatchingProcessEditDataTable = CType(MyBase.Clone,spUTFMatchingProcessEditDataTable)
            ' The clone's column fields must be rebound to its own columns. Without this, the
            ' typed column accessors would point at this table's DataColumn objects.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base Clone and copy machinery call this to get a typed instance rather than a
            ' plain DataTable.
            Return New spUTFMatchingProcessEditDataTable()
        End Function
        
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
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnUnitRounding = MyBase.Columns("UnitRounding")
            Me.columnqCampaignCode = MyBase.Columns("qCampaignCode")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnSettleCurrency = MyBase.Columns("SettleCurrency")
            Me.columnServiceFee = MyBase.Columns("ServiceFee")
            Me.columnPRSOriUTFID = MyBase.Columns("PRSOriUTFID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqUTFTrnID = New DataColumn("qUTFTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFTrnID)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnSettleDate = New DataColumn("SettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnTranUnit = New DataColumn("TranUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranUnit)
            Me.columnGrossProceed = New DataColumn("GrossProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossProceed)
            Me.columnNetProceed = New DataColumn("NetProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetProceed)
            Me.columnNetInvAmt = New DataColumn("NetInvAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetInvAmt)
            Me.columnUpfrontRate = New DataColumn("UpfrontRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontRate)
            Me.columnUpfrontCharge = New DataColumn("UpfrontCharge", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontCharge)
            Me.columnUpfrontRebate = New DataColumn("UpfrontRebate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontRebate)
            Me.columnBankCharges = New DataColumn("BankCharges", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankCharges)
            Me.columnGSTAmount = New DataColumn("GSTAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAmount)
            Me.columnCpgUpFrAmt = New DataColumn("CpgUpFrAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpgUpFrAmt)
            Me.columnBaseCommAmt = New DataColumn("BaseCommAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCommAmt)
            Me.columnBaseCommRate = New DataColumn("BaseCommRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCommRate)
            Me.columnCommAdj = New DataColumn("CommAdj", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommAdj)
            Me.columnCpgCommAmt = New DataColumn("CpgCommAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpgCommAmt)
            Me.columnTranPrice = New DataColumn("TranPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPrice)
            Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnUnitRounding = New DataColumn("UnitRounding", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitRounding)
            Me.columnqCampaignCode = New DataColumn("qCampaignCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCampaignCode)
            Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnSettleCurrency = New DataColumn("SettleCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleCurrency)
            Me.columnServiceFee = New DataColumn("ServiceFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceFee)
            Me.columnPRSOriUTFID = New DataColumn("PRSOriUTFID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRSOriUTFID)
            ' The last argument True makes this unique constraint the table's PrimaryKey.
            ' FindByqUTFTrnID relies on it, and Rows.Find fails without a primary key.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqUTFTrnID}, true))
            ' These flags match what the primary-key constraint implies, so the column reports the
            ' same rules as the constraint: no nulls and no repeated qUTFTrnID.
            Me.columnqUTFTrnID.AllowDBNull = false
            Me.columnqUTFTrnID.Unique = true
            ' MaxLength applies only to the string columns below; setting a longer value is
            ' rejected with an exception. For example, qTrnCode allows 2 characters, so "AB" is
            ' accepted and "ABC" is not; SettleCurrency allows 3. Decimal, Double, Integer and
            ' Date columns have no length limit here.
            Me.columnqUTFTrnID.MaxLength = 19
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCPCode.MaxLength = 20
            Me.columnqAgentCode.MaxLength = 20
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqStockCode.MaxLength = 50
            Me.columnStockName.MaxLength = 200
            Me.columnqCampaignCode.MaxLength = 15
            Me.columnFundName.MaxLength = 350
            Me.columnSettleCurrency.MaxLength = 3
            Me.columnPRSOriUTFID.MaxLength = 19
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspUTFMatchingProcessEditRow() As spUTFMatchingProcessEditRow
            ' Returns a detached row with column defaults. It joins Rows, and becomes visible to
            ' Find and the events, only through AddspUTFMatchingProcessEditRow or Rows.Add.
            Return CType(Me.NewRow,spUTFMatchingProcessEditRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable.NewRow and the row-loading paths call this, so every row in the table is a
            ' spUTFMatchingProcessEditRow and the casts elsewhere in this class succeed.
            Return New spUTFMatchingProcessEditRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base class uses this when it builds arrays of rows, so the arrays have the typed
            ' row type.
            Return GetType(spUTFMatchingProcessEditRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call runs first, so plain RowChanged subscribers are notified before the
            ' typed event fires.
            MyBase.OnRowChanged(e)
            ' The hidden backing delegate of the event is Nothing when no handler is attached, so
            ' the typed event-args object is only allocated when someone listens.
            If (Not (Me.spUTFMatchingProcessEditRowChangedEvent) Is Nothing) Then
                RaiseEvent spUTFMatchingProcessEditRowChanged(Me, New spUTFMatchingProcessEditRowChangeEvent(CType(e.Row,spUTFMatchingProcessEditRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged. e.Action tells handlers whether the pending change is
            ' an add, change, commit or rollback.
            MyBase.OnRowChanging(e)
            If (Not (Me.spUTFMatchingProcessEditRowChangingEvent) Is Nothing) Then
                RaiseEvent spUTFMatchingProcessEditRowChanging(Me, New spUTFMatchingProcessEditRowChangeEvent(CType(e.Row,spUTFMatchingProcessEditRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Base RowDeleted handlers run first; the typed event then carries the row, which is
            ' now in the Deleted state.
            MyBase.OnRowDeleted(e)
            If (Not (Me.spUTFMatchingProcessEditRowDeletedEvent) Is Nothing) Then
                RaiseEvent spUTFMatchingProcessEditRowDeleted(Me, New spUTFMatchingProcessEditRowChangeEvent(CType(e.Row,spUTFMatchingProcessEditRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Base RowDeleting handlers run first; the typed event follows while the row still
            ' holds its current values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.spUTFMatchingProcessEditRowDeletingEvent) Is Nothing) Then
                RaiseEvent spUTFMatchingProcessEditRowDeleting(Me, New spUTFMatchingProcessEditRowChangeEvent(CType(e.Row,spUTFMatchingProcessEditRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespUTFMatchingProcessEditRow(ByVal row As spUTFMatchingProcessEditRow)
            ' Rows.Remove detaches the row at once rather than marking it Deleted as row.Delete
            ' does. The removal therefore leaves no pending change for GetChanges. A row not in
            ' this table makes Remove throw.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset is created only to read its Namespace and its serializable schema.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows any number of schema elements,
            ' including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates matching content only where a schema for it is known and
            ' lets the rest through.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with MaxOccurs left at its default makes exactly one diffgram element
            ' required.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spUTFMatchingProcessEditDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas already registered under the same target namespace are compared. If
            ' there are none, the schema is added at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once, and each candidate is compared against
                    ' these bytes.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is cleared for each candidate so that bytes from an earlier candidate
                        ' do not stay behind.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap first test. Candidates of a different size are
                        ' skipped without a byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop reads one byte from each stream per pass and stops at the
                            ' first unequal pair or when s1 is used up.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The type is returned
                            ' without adding dsSchema again, and the Finally block still closes
                            ' both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closing in Finally releases both streams on the early return, on falling out
                    ' of the loop, and on an exception from Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is not registered or no candidate matched, so the dataset
            ' schema becomes available to whatever validates against the returned type.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spUTFUpdateInterSwitchInValueDataTable
        Inherits TypedTableBase(Of spUTFUpdateInterSwitchInValueRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass runs, and the columns and constraints are
            ' built between BeginInit and EndInit as one initialization.
            Me.TableName = "spUTFUpdateInterSwitchInValue"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its dataset's value. A table that inherits the value therefore keeps inheriting it
            ' instead of freezing a copy.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two CultureInfo objects for the same
            ' culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, since they have no
            ' dataset-level value to inherit.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the schema and rows from the serialization data.
            ' InitVars then binds the column fields to those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecCountColumn() As DataColumn
            Get
                ' Returns the field bound by InitClass or InitVars; it is Nothing until one of
                ' them has run.
                Return Me.columnRecCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that have not been accepted yet. The
                ' count can therefore be higher than the number of rows a user sees.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spUTFUpdateInterSwitchInValueRow
            Get
                ' The index is zero-based; an index outside 0 to Count - 1 throws. Rows in the
                ' Deleted state are returned too, so reading their current values throws.
                Return CType(Me.Rows(index),spUTFUpdateInterSwitchInValueRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUTFUpdateInterSwitchInValueRowChanging As spUTFUpdateInterSwitchInValueRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
