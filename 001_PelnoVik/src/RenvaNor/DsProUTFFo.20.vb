' Describes two nested table classes of the DsProUTFFo data set. The first supplies the XML schema
' type for its table when XML serialization asks for one, and registers the data set's own schema
' in the caller's schema set unless an identical copy is already there. The second is a typed
' table for spUTFFoListing rows. It keeps one DataColumn field per column, exposes each field
' through a read-only property, and declares the four typed row events. Its three constructors
' cover building a new table, copying settings from an existing table, and restoring from
' serialized data.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Xml.Schema
Imports System.Xml.Serialization


Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits DataSet
    
    Partial Public Class aaUTFComCategoryCalsavoDataTable
        Inherits TypedTableBase(Of aaUTFComCategoryCalsavoRow)
        
        ''' <summary>
        ''' Builds the complex type that describes this table to XML serialization, and as a side
        ''' effect makes sure xs holds the data set's schema. The returned type is a sequence of any
        ''' XML Schema content, followed by one required diffgram element, plus two fixed
        ''' attributes: the data set namespace and the table type name. The schema set is compared
        ''' by the bytes of each schema's written form, not by reference. A second call with the
        ''' same xs therefore finds the schema it added the first time and returns without adding it
        ''' again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' The same type object is returned on every path, whether or not the schema set
            ' changes.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A fresh data set is built only to read its Namespace and its serializable schema.
            ' Its tables and rows are never used.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            ' The first wildcard accepts elements from the XML Schema namespace, which lets an
            ' inline schema come before the data.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 together with MaxOccurs Decimal.MaxValue makes this wildcard optional
            ' and unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates matched elements only when a schema for them is known and
            ' skips the rest without error.
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard takes content in the diffgram namespace. Its MinOccurs is 1 and
            ' its MaxOccurs keeps the default of 1, so exactly one such element must appear.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed attribute values let a reader of the schema identify which data set
            ' namespace and which table type the element belongs to.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue comes from the data set's Namespace, so changing that namespace changes
            ' what this schema demands.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            ' This literal names the aaUTFComCategoryCalsavoDataTable type itself. Renaming the
            ' class without changing this text would leave the schema naming the old type.
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaUTFComCategoryCalsavoDataTable"
            type.Attributes.Add(attribute2)
            ' The particle is attached after both wildcards are added, but the items list is the
            ' same object, so the order here does not matter.
            type.Particle = sequence
            ' The DataSet's schema for serialization is what gets compared with, or added to, xs.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' When xs has no schema for this target namespace, the comparison is skipped entirely
            ' and the schema is added below. For example, an empty schema set goes straight to
            ' xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the written form of this data set's schema. s2 is reused for each
                ' candidate in xs.
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' s1 is written once and then compared against every candidate with the same
                    ' target namespace.
                    dsSchema.Write(s1)
                    ' xs.Schemas(namespace) can return several schemas, because earlier adds may
                    ' have put more than one under the same namespace. Each one is checked in
                    ' turn.
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Truncating s2 before each write stops bytes from the previous candidate
                        ' from staying in the stream and changing its length.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Different lengths rule a candidate out cheaply. For example, lengths of
                        ' 812 and 790 bytes skip the byte loop. Equal lengths such as 812 and 812
                        ' go on to byte-by-byte reading.
                        If (s1.Length = s2.Length) Then
                            ' Write leaves both streams positioned at their end, so both are
                            ' rewound before reading.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per test and stops at the first pair
                            ' that differs or when s1 runs out. The loop body is empty because the
                            ' reads inside the condition do all the work. Because the lengths are
                            ' equal, s2 cannot run out before s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as finding the schema already in xs,
                            ' so the method returns without adding it again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return and any exception thrown while writing or enumerating schemas.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent, or when no candidate matched. In the second
            ' case xs ends up with another schema under the same target namespace.
            xs.Add(dsSchema)
            ' Callers get the same complex type whether the schema was added here or was already
            ' present.
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spUTFFoListingDataTable
        Inherits TypedTableBase(Of spUTFFoListingRow)
        
        ''' <summary>
        ''' Each private field below holds the DataColumn for one column of the spUTFFoListing
        ''' table. Outside code reaches a field only through its matching read-only property.
        ''' Nothing shown here assigns these fields, so a field left unassigned reads as Nothing
        ''' through its property.
        ''' </summary>
        Private columnqUTFTrnID As DataColumn
        
        Private columnqUTFOrderID As DataColumn
        
        Private columnqTrnCode As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnqStockCode As DataColumn
        
        Private columnqAgentCode As DataColumn
        
        Private columnqCampaignCode As DataColumn
        
        Private columnqChargeCode As DataColumn
        
        ''' <summary>
        ''' The field names are the only link between a field and its property. Renaming one side
        ''' without the other leaves a property that returns the wrong field or fails to compile.
        ''' </summary>
        Private columnTradeDate As DataColumn
        
        Private columnValueDate As DataColumn
        
        Private columnExpSettleDate As DataColumn
        
        Private columnSettleDate As DataColumn
        
        Private columnSettleMethod As DataColumn
        
        Private columnqBankAccNo As DataColumn
        
        Private columnqCPCode As DataColumn
        
        Private columnReconKey As DataColumn
        
        ''' <summary>
        ''' The field order has no effect on the table. Column order in the table is set by whatever
        ''' adds the columns, not by the order of these declarations.
        ''' </summary>
        Private columnOrderUnit As DataColumn
        
        Private columnOrderProceed As DataColumn
        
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
        
        ''' <summary>
        ''' SwithcInPerc is spelled this way in both the field and its property, and any code that
        ''' uses the property must use the same spelling.
        ''' </summary>
        Private columnSwithcInPerc As DataColumn
        
        Private columnRptSendStatus As DataColumn
        
        Private columnDealerKeyInDate As DataColumn
        
        Private columnDealerKeyInBy As DataColumn
        
        Private columnCancelDate As DataColumn
        
        Private columnCancelBy As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        Private columnTrnDesc As DataColumn
        
        Private columnAccType As DataColumn
        
        Private columnTrnType As DataColumn
        
        Private columnTrnGroup As DataColumn
        
        Private columnStatus As DataColumn
        
        Private columnCPName As DataColumn
        
        Private columnStockName As DataColumn
        
        Private columnDescription As DataColumn
        
        ''' <summary>
        ''' StockCurrency is the last column field. Adding a column means adding a field, a matching
        ''' property, and the code that sets the field.
        ''' </summary>
        Private columnStockCurrency As DataColumn
        
        ''' <summary>
        ''' Creates an empty table named spUTFFoListing and runs InitClass inside a BeginInit and
        ''' EndInit pair.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass runs, so anything InitClass does already sees
            ' the final name.
            Me.TableName = "spUTFFoListing"
            ' BeginInit and EndInit are the DataTable's ISupportInitialize calls. The table treats
            ' everything done by InitClass in between as one initialization, which is finished
            ' when EndInit runs.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds a new table with the settings of an existing table. Only the name, prefix,
        ''' minimum capacity and any case, locale or namespace settings that differ from the
        ''' source's data set are copied. No columns or rows are copied. table.DataSet is read
        ''' directly, so the source table must belong to a data set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            ' The source's name is used instead of spUTFFoListing, so a copy keeps whatever name
            ' the source had.
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source overrides its data set's value. A
            ' source that simply inherits the data set setting leaves this table's own default
            ' untouched.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString text, which is the culture name. For example,
            ' a table set to en-US inside a data set set to ms-MY gives different names, so en-US
            ' is copied. If both are ms-MY, nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule: it is copied only when the source table's namespace
            ' differs from its data set's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied with no comparison, whatever their values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor, used when a table is restored from serialized data instead
        ''' of being built through InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base DataTable restores its state from info and context before any of this
            ' class's code runs.
            MyBase.New(info, context)
            ' InitVars runs after the base has restored the table, so it works on the restored
            ' state rather than an empty table. The column fields are not otherwise assigned on
            ' this path.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns its field as currently held. It does no lookup by name and
        ''' no null check, and it creates nothing when the field is Nothing.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseCommAmtColumn() As DataColumn
            Get
                Return Me.columnBaseCommAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpgCommAmtColumn() As DataColumn
            Get
                Return Me.columnCpgCommAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CommAdjColumn() As DataColumn
            Get
                Return Me.columnCommAdj
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SwitchFeeColumn() As DataColumn
            Get
                Return Me.columnSwitchFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TransferFeeColumn() As DataColumn
            Get
                Return Me.columnTransferFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateSFColumn() As DataColumn
            Get
                Return Me.columnExchgRateSF
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ThirdPartyRefIdColumn() As DataColumn
            Get
                Return Me.columnThirdPartyRefId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EPFTransactionCodeColumn() As DataColumn
            Get
                Return Me.columnEPFTransactionCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReleaseControlColumn() As DataColumn
            Get
                Return Me.columnReleaseControl
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FullRedemptionColumn() As DataColumn
            Get
                Return Me.columnFullRedemption
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UploadedColumn() As DataColumn
            Get
                Return Me.columnUploaded
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ErrDescColumn() As DataColumn
            Get
                Return Me.columnErrDesc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBreachIDColumn() As DataColumn
            Get
                Return Me.columnqBreachID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qApprovalIDColumn() As DataColumn
            Get
                Return Me.columnqApprovalID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ApprovedDateColumn() As DataColumn
            Get
                Return Me.columnApprovedDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFGroupIDColumn() As DataColumn
            Get
                Return Me.columnqUTFGroupID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qOrderBreachIDColumn() As DataColumn
            Get
                Return Me.columnqOrderBreachID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExcludeCostColumn() As DataColumn
            Get
                Return Me.columnExcludeCost
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleGroupColumn() As DataColumn
            Get
                Return Me.columnSettleGroup
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRSContributeTypeColumn() As DataColumn
            Get
                Return Me.columnPRSContributeType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SwitchTypeColumn() As DataColumn
            Get
                Return Me.columnSwitchType
            End Get
        End Property
        
        ''' <summary>
        ''' SwithcInPercColumn returns columnSwithcInPerc. Both names share the same spelling, and
        ''' callers must use it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SwithcInPercColumn() As DataColumn
            Get
                Return Me.columnSwithcInPerc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RptSendStatusColumn() As DataColumn
            Get
                Return Me.columnRptSendStatus
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DealerKeyInDateColumn() As DataColumn
            Get
                Return Me.columnDealerKeyInDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DealerKeyInByColumn() As DataColumn
            Get
                Return Me.columnDealerKeyInBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CancelDateColumn() As DataColumn
            Get
                Return Me.columnCancelDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CancelByColumn() As DataColumn
            Get
                Return Me.columnCancelBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrnDescColumn() As DataColumn
            Get
                Return Me.columnTrnDesc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccTypeColumn() As DataColumn
            Get
                Return Me.columnAccType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrnTypeColumn() As DataColumn
            Get
                Return Me.columnTrnType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrnGroupColumn() As DataColumn
            Get
                Return Me.columnTrnGroup
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPNameColumn() As DataColumn
            Get
                Return Me.columnCPName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As DataColumn
            Get
                Return Me.columnStockName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCurrencyColumn() As DataColumn
            Get
                Return Me.columnStockCurrency
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides Count from designer property grids. It stays fully usable from
        ''' code.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Returns Rows.Count, which includes rows marked Deleted until changes are
                ' accepted. It can therefore be higher than the number of rows still in use.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The four events share spUTFFoListingRowChangeEventHandler. Changing and Changed come as
        ''' a pair around a change to a row, and Deleting and Deleted come as a pair around a
        ''' deletion.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUTFFoListingRowChanging As spUTFFoListingRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUTFFoListingRowChanged As spUTFFoListingRowChangeEventHandler
        
        ''' <summary>
        ''' Deleting and Deleted are declared separately from the change events, so a handler
        ''' attached only to spUTFFoListingRowChanged does not receive deletions.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUTFFoListingRowDeleting As spUTFFoListingRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUTFFoListingRowDeleted As spUTFFoListingRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
