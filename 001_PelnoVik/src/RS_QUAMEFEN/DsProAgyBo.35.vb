' Part of a strongly typed DataSet: it completes one table of payment transaction rows and starts
' a second table of override payment details. The first table gets its column and key setup, a
' typed row factory, typed row-change events and an XML schema type; the second gets its column
' fields, constructors and typed accessors. New rows come from NewRow, which the base DataTable
' routes through NewRowFromBuilder, so every row is the typed row class that the events and the
' indexer cast to. The four row-event overrides call the base first and raise a typed event only
' when a handler is attached. GetTypedTableSchema shares state with its caller through the
' XmlSchemaSet it receives.
Option Strict Off
Option Explicit On

Namespace RS_QUAMEFEN
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvGetAgentPaymentTrnDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvGetAgentPaymentTrnDataRow)
        
        ''' <summary>
        ''' Builds the 19 columns of the payment transaction table in a fixed order, so each
        ''' column's ordinal equals its place here: qTranID is 0 and AgentName is 18. It then
        ''' applies the key, nullability and length rules. Inserting a column in the middle shifts
        ''' the ordinal of every later column, so positional reads elsewhere would then pick up the
        ''' wrong value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Each column maps to a child XML element (MappingType.Element) when the table is
            ' written or read as XML, and the Nothing argument leaves it without a computed
            ' expression.
            Me.columnqTranID = New Global.System.Data.DataColumn("qTranID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTranID)
            ' Date columns hold .NET DateTime values, and the table stores whatever time part is
            ' assigned without truncating to whole days.
            Me.columnqProcessDate = New Global.System.Data.DataColumn("qProcessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProcessDate)
            Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnCloseDate = New Global.System.Data.DataColumn("CloseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseDate)
            ' Amount, Tax and NetAmount are Decimal so sums keep exact cents, while TaxRate below
            ' is Double. Code that multiplies a rate by an amount must convert one side, for
            ' example CDec(rate) * amount.
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnTax = New Global.System.Data.DataColumn("Tax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax)
            Me.columnTaxRate = New Global.System.Data.DataColumn("TaxRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRate)
            Me.columnNetAmount = New Global.System.Data.DataColumn("NetAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetAmount)
            Me.columnPaymentDate = New Global.System.Data.DataColumn("PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentDate)
            Me.columnReversalDate = New Global.System.Data.DataColumn("ReversalDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReversalDate)
            Me.columnPaymentRef = New Global.System.Data.DataColumn("PaymentRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentRef)
            Me.columnVoucherNo = New Global.System.Data.DataColumn("VoucherNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherNo)
            Me.columnCurrency = New Global.System.Data.DataColumn("Currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrency)
            Me.columnCoBankAccount = New Global.System.Data.DataColumn("CoBankAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoBankAccount)
            Me.columnqBankAccount = New Global.System.Data.DataColumn("qBankAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBankAccount)
            ' ReversalFlag is a 16-bit Short rather than a Boolean, so the table accepts any value
            ' from -32768 to 32767 and does not limit it to 0 or 1.
            Me.columnReversalFlag = New Global.System.Data.DataColumn("ReversalFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReversalFlag)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            ' AgentName is the only column missing from the AllowDBNull = false settings below, so
            ' it is the only column in this table that may hold DBNull.
            Me.columnAgentName = New Global.System.Data.DataColumn("AgentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgentName)
            ' The final True makes this unique constraint the table's primary key, so qTranID is
            ' the key that Rows.Find and Merge use to match rows. While constraints are enforced,
            ' adding a second row with an existing qTranID throws a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTranID}, true))
            ' With AllowDBNull false and no default value, adding a row whose qTranID was never
            ' set throws a NoNullAllowedException. The same holds for every column marked this way
            ' below.
            Me.columnqTranID.AllowDBNull = false
            ' Restates on the column itself the uniqueness already set by the constraint above, so
            ' the column's own Unique property reads true.
            Me.columnqTranID.Unique = true
            ' MaxLength caps the string length: a 20-character qTranID is rejected with an
            ' ArgumentException when assigned, so callers must check or trim values before setting
            ' them.
            Me.columnqTranID.MaxLength = 19
            Me.columnqProcessDate.AllowDBNull = false
            Me.columnqAgentCode.AllowDBNull = false
            Me.columnqAgentCode.MaxLength = 15
            Me.columnCloseDate.AllowDBNull = false
            Me.columnAmount.AllowDBNull = false
            Me.columnTax.AllowDBNull = false
            Me.columnTaxRate.AllowDBNull = false
            Me.columnNetAmount.AllowDBNull = false
            Me.columnPaymentDate.AllowDBNull = false
            Me.columnReversalDate.AllowDBNull = false
            Me.columnPaymentRef.AllowDBNull = false
            Me.columnPaymentRef.MaxLength = 50
            Me.columnVoucherNo.AllowDBNull = false
            Me.columnVoucherNo.MaxLength = 20
            Me.columnCurrency.AllowDBNull = false
            ' Currency holds at most 3 characters, so a three-letter code fits exactly and
            ' anything longer is rejected on assignment.
            Me.columnCurrency.MaxLength = 3
            Me.columnCoBankAccount.AllowDBNull = false
            Me.columnCoBankAccount.MaxLength = 50
            Me.columnqBankAccount.AllowDBNull = false
            Me.columnqBankAccount.MaxLength = 20
            Me.columnReversalFlag.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
            ' AgentName is capped at 150 characters but, unlike every other string column here,
            ' may stay DBNull.
            Me.columnAgentName.MaxLength = 150
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema. It is not in Rows until passed to
        ''' Rows.Add, and by then every non-nullable column set up in InitClass must hold a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpvGetAgentPaymentTrnDataRow() As pvGetAgentPaymentTrnDataRow
            Return CType(Me.NewRow,pvGetAgentPaymentTrnDataRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it creates a row, NewRow included, which is why
        ''' the cast in NewpvGetAgentPaymentTrnDataRow succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pvGetAgentPaymentTrnDataRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row class to the base table. It must name the same class that
        ''' NewRowFromBuilder returns, so both sides agree on the row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pvGetAgentPaymentTrnDataRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so ordinary RowChanged subscribers see the change before the
        ''' typed event fires. The typed event carries the same row, cast to its typed class, with
        ''' the original action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The hidden event field holds the attached handlers. When it is Nothing, no typed
            ' event argument object is allocated.
            If (Not (Me.pvGetAgentPaymentTrnDataRowChangedEvent) Is Nothing) Then
                RaiseEvent pvGetAgentPaymentTrnDataRowChanged(Me, New pvGetAgentPaymentTrnDataRowChangeEvent(CType(e.Row,pvGetAgentPaymentTrnDataRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' RowChanging fires before the change is committed. An exception thrown by a typed handler
        ''' propagates out of the edit that triggered it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pvGetAgentPaymentTrnDataRowChangingEvent) Is Nothing) Then
                RaiseEvent pvGetAgentPaymentTrnDataRowChanging(Me, New pvGetAgentPaymentTrnDataRowChangeEvent(CType(e.Row,pvGetAgentPaymentTrnDataRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' When RowDeleted runs, the row is already in the Deleted state. Handlers that read its
        ''' fields must ask for DataRowVersion.Original, or a DeletedRowInaccessibleException is
        ''' thrown.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pvGetAgentPaymentTrnDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent pvGetAgentPaymentTrnDataRowDeleted(Me, New pvGetAgentPaymentTrnDataRowChangeEvent(CType(e.Row,pvGetAgentPaymentTrnDataRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked deleted, while its current values are still readable by
        ''' handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pvGetAgentPaymentTrnDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent pvGetAgentPaymentTrnDataRowDeleting(Me, New pvGetAgentPaymentTrnDataRowChangeEvent(CType(e.Row,pvGetAgentPaymentTrnDataRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row outright instead of marking it Deleted, so no pending
        ''' deletion remains for a later update to send. Call the row's Delete method when the
        ''' deletion must be recorded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepvGetAgentPaymentTrnDataRow(ByVal row As pvGetAgentPaymentTrnDataRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table: an open sequence of XML Schema elements
        ''' followed by diffgram content, plus two fixed attributes naming the dataset namespace and
        ''' the table type. As a side effect it adds the dataset's schema to xs, unless xs already
        ''' holds a schema for that target namespace that passes the byte comparison below. The same
        ''' type object is returned either way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A whole new DsProAgyBo is built on every call, only to read its Namespace and its
            ' serializable schema.
            Dim ds As DsProAgyBo = New DsProAgyBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets elements from the XML Schema
            ' namespace appear any number of times, including none. Decimal.MaxValue serves as
            ' unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates this content only when a matching schema is known and
            ' otherwise accepts it as it is.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element must appear at least once, and MaxOccurs keeps its default of
            ' one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixing the attribute to the dataset's Namespace means an instance carrying a
            ' different namespace value fails schema validation. The tableTypeName attribute below
            ' is pinned the same way.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pvGetAgentPaymentTrnDataDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The TargetNamespace of this schema decides which schemas already in xs it is
            ' compared against.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The comparison runs only when xs already holds some schema for this target
            ' namespace. Otherwise control falls straight through to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset's schema is written once into s1, and each candidate from xs is
                    ' then written into s2 and compared with it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Resetting s2 to zero length before each write keeps bytes from an
                        ' earlier, longer candidate from trailing after a shorter one and skewing
                        ' the length check.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths skip the byte scan. Only candidates whose serialized
                        ' size matches s1 are compared byte by byte, with both streams rewound to
                        ' position 0.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each ReadByte call advances its stream by one, so the condition does
                            ' all the work and the loop needs no body. For example, with two
                            ' 5-byte streams that differ at index 2, the loop reads indexes 0, 1
                            ' and 2 and stops with s1.Position at 3, not 5, so that candidate is
                            ' not a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1.Position reaching s1.Length is taken as a match, and the method
                            ' returns without adding anything to xs. The Finally block still runs
                            ' and closes both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' This block runs on the early Return and on any exception from writing or
                    ' reading schemas, so both memory streams are closed on every path out of the
                    ' Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for this target namespace or no candidate matched, so
            ' this is the one place the dataset schema enters the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spGetAgentOvrPaymentDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetAgentOvrPaymentDetailsRow)
        
        ''' <summary>
        ''' Each column field stays Nothing until assigned, and the matching Column property below
        ''' returns it unchanged, so a property read before assignment yields Nothing.
        ''' </summary>
        Private columnqOverrideID As Global.System.Data.DataColumn
        
        Private columnCloseDate As Global.System.Data.DataColumn
        
        Private columnqEventTrxID As Global.System.Data.DataColumn
        
        Private columnqAgentCode As Global.System.Data.DataColumn
        
        Private columnAgentName As Global.System.Data.DataColumn
        
        Private columnqSubAgentcode As Global.System.Data.DataColumn
        
        Private columnSubAgentName As Global.System.Data.DataColumn
        
        Private columnqCommAssetClass As Global.System.Data.DataColumn
        
        Private columnAccountCAT As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnCovenantCode As Global.System.Data.DataColumn
        
        Private columnSubAgentSales As Global.System.Data.DataColumn
        
        Private columnTotalSalesComm As Global.System.Data.DataColumn
        
        Private columnTotalSalesCommTax As Global.System.Data.DataColumn
        
        Private columnTotalSalesCommIncTax As Global.System.Data.DataColumn
        
        Private columnSubAgentSalesComm As Global.System.Data.DataColumn
        
        Private columnSubAgentSalesCommTax As Global.System.Data.DataColumn
        
        Private columnSubAgentSalesCommIncTax As Global.System.Data.DataColumn
        
        Private columnAgencySharingRate As Global.System.Data.DataColumn
        
        Private columnOverrideRate As Global.System.Data.DataColumn
        
        Private columnOverrideComm As Global.System.Data.DataColumn
        
        Private columnOverrideCommTax As Global.System.Data.DataColumn
        
        Private columnOverrideCommIncTax As Global.System.Data.DataColumn
        
        Private columnPaymentID As Global.System.Data.DataColumn
        
        Private columnPaymentFlag As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnFundName As Global.System.Data.DataColumn
        
        Private columnCommAssetClassDesc As Global.System.Data.DataColumn
        
        Private columnExternalFlag As Global.System.Data.DataColumn
        
        Private columnReferenceNo As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnStockName As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnCPName As Global.System.Data.DataColumn
        
        Private columnUploadFileName As Global.System.Data.DataColumn
        
        Private columnCommIncTax As Global.System.Data.DataColumn
        
        Private columnNetAgentRate As Global.System.Data.DataColumn
        
        Private columnBusinessType As Global.System.Data.DataColumn
        
        Private columnDebitBankAccNo As Global.System.Data.DataColumn
        
        Private columnPaidStatus As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table, then wraps InitClass in BeginInit and EndInit, so column setup finishes
        ''' as one initialization before the table is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name set here is the key DataSet.Tables uses to find the table and the element
            ' name used when the table is written as XML.
            Me.TableName = "spGetAgentOvrPaymentDetails"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing untyped table without creating any columns.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the source's
        ''' DataSet, so values the source merely inherited stay inherited here and follow the owning
        ''' dataset. table.DataSet must not be Nothing, or the first comparison throws a
        ''' NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names through ToString, so two separate
            ' CultureInfo objects for the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case, with no comparison against the
            ' dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. The base restores the table's schema and data from info
        ''' before InitVars runs, so InitVars sees the restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns the DataColumn object itself, for places that need a column
        ''' rather than a value, such as row(column) indexing or column lookups. With no setter, the
        ''' column cannot be replaced through the property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qOverrideIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqOverrideID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CloseDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEventTrxID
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
        Public ReadOnly Property AgentNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgentName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qSubAgentcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqSubAgentcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubAgentNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAgentName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCommAssetClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCommAssetClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountCATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountCAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CovenantCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCovenantCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubAgentSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAgentSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalSalesCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalSalesComm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalSalesCommTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalSalesCommTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalSalesCommIncTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalSalesCommIncTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubAgentSalesCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAgentSalesComm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubAgentSalesCommTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAgentSalesCommTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubAgentSalesCommIncTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAgentSalesCommIncTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AgencySharingRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgencySharingRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OverrideRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverrideRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OverrideCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverrideComm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OverrideCommTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverrideCommTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OverrideCommIncTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverrideCommIncTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentFlag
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
        Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CommAssetClassDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommAssetClassDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExternalFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExternalFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReferenceNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferenceNo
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
        Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockName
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
        Public ReadOnly Property CPNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UploadFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUploadFileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CommIncTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommIncTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetAgentRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetAgentRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BusinessTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBusinessType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DebitBankAccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDebitBankAccNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaidStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaidStatus
            End Get
        End Property
        
        ''' <summary>
        ''' Count is Rows.Count, which includes rows marked Deleted until AcceptChanges removes
        ''' them, so it can exceed the number of live rows. Browsable(false) hides it from designer
        ''' property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index is zero-based into Rows, so a value below 0 or at or above Count throws. A row
        ''' in the Deleted state is still returned here, so callers must check RowState before
        ''' reading its current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spGetAgentOvrPaymentDetailsRow
            Get
                Return CType(Me.Rows(index),spGetAgentOvrPaymentDetailsRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
