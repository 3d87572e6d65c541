' Extends the typed DataSet DsProGenBo with two nested typed tables. One supplies an XML schema
' type for XML serialization. The other is SELDALIX_GenerateEODTransactionDataTable, with its
' column fields, constructors, read-only column accessors and row events. GetTypedTableSchema
' builds a complex type that accepts open XSD content plus one diffgram element and tags it with
' the dataset namespace and table type name. It then adds the dataset's own schema to the caller's
' schema set unless a byte-for-byte identical copy is already there. The transaction table builds
' itself in one of three ways (fresh, copied from another table's settings, or deserialized), and
' each Column property hands back its private DataColumn field unchanged.
Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class _SELDALIX_GenerateEODTrialBalanceDataTable
        Inherits TypedTableBase(Of _SELDALIX_GenerateEODTrialBalanceRow)
        
        ''' <summary>
        ''' Builds the XML schema type that describes this table to XML serialization and registers
        ''' the dataset schema in the caller's XmlSchemaSet. The returned type is the same on every
        ''' path; only the side effect on xs differs, which is either nothing (an identical schema
        ''' is already present) or one xs.Add of the dataset schema. Callers can pass a set that
        ''' already holds schemas for other namespaces; those are never touched, since only the
        ''' dataset's target namespace is inspected.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DsProGenBo is created on each call only to read its Namespace and its
            ' serializable schema, so the result reflects the dataset's defaults, not any instance
            ' the caller holds.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard lets the type hold any number of elements from the XML Schema
            ' namespace, that is, inline schema content written before the data.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue is how XmlSchemaParticle expresses an
            ' unbounded, optional repetition, so a payload with no inline schema still matches.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates a matched element only when a schema for it is known and
            ' otherwise accepts it as is, so unknown content does not fail validation.
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one element from the DataSet diffgram
            ' namespace; MinOccurs is 1 and MaxOccurs keeps its default of 1, so the data section
            ' must appear once after the optional schema content.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed "namespace" attribute carries the dataset's Namespace value, so a reader
            ' of the schema can tie this type to the dataset schema added below.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' The fixed "tableTypeName" attribute names the typed table class the schema stands
            ' for; changing the class name without changing this string would make the two
            ' disagree.
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_SELDALIX_GenerateEODTrialBalanceDataTable"
            type.Attributes.Add(attribute2)
            ' The particle is attached only after both wildcards are in the sequence, so the type
            ' is complete before it can be returned on any path.
            type.Particle = sequence
            ' The dataset's full schema is fetched once here and reused both for the comparison
            ' and for the final Add.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison runs only when the set already holds at least one schema for the
            ' dataset's target namespace; with none, control goes straight to xs.Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized into s1 once; each candidate from the set
                    ' is serialized into s2 and compared against it, so two schemas count as the
                    ' same only when their written forms are byte-identical.
                    dsSchema.Write(s1)
                    ' xs.Schemas with a namespace returns only the schemas registered under that
                    ' target namespace, so the loop never inspects schemas for other namespaces.
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes from an earlier, longer
                        ' candidate from being left behind and compared as if they belonged to the
                        ' current one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules out equality without reading any bytes; for
                        ' example a 1200-byte dataset schema against a 1180-byte candidate skips
                        ' straight to the next candidate.
                        If (s1.Length = s2.Length) Then
                            ' Both positions are rewound because Write leaves each stream
                            ' positioned at its end, and ReadByte would otherwise return -1 at
                            ' once.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from both streams and stops at the first
                            ' difference or when s1 is exhausted. For two 1200-byte schemas that
                            ' differ at byte 40, ReadByte has already advanced s1 to position 41
                            ' when the loop stops, so the test below fails and the next candidate
                            ' is tried. When all 1200 bytes match, s1.Position reaches 1200.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte compared equal, which is
                            ' treated as the dataset schema already being present.
                            If (s1.Position = s1.Length) Then
                                ' Returning here skips xs.Add, so repeated calls with the same set
                                ' do not register the dataset schema again; the Finally block
                                ' still closes both streams.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block runs on every exit from the Try, including the early
                    ' Return and any exception thrown by Write or the enumerator, so both memory
                    ' streams are closed in all cases.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the set had no schema for the target namespace or none of them matched
            ' byte for byte; in the second case the set ends up holding an extra schema for that
            ' namespace.
            xs.Add(dsSchema)
            ' The same XmlSchemaComplexType is returned whether or not the Add happened, so
            ' callers cannot tell from the result which path ran.
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SELDALIX_GenerateEODTransactionDataTable
        Inherits TypedTableBase(Of SELDALIX_GenerateEODTransactionRow)
        
        ''' <summary>
        ''' Each private DataColumn field from here to columnDenomPrice holds one column object of
        ''' the table; the fields from columnqEventTrxID through columnSettFlag are exposed, in the
        ''' same order, through read-only properties named after them with a Column suffix.
        ''' </summary>
        Private columnqEventTrxID As DataColumn
        
        Private columnqTrnCode As DataColumn
        
        Private columnqProductType As DataColumn
        
        Private columnRemarks As DataColumn
        
        Private columnqVoucherID As DataColumn
        
        Private columnMasterBuyID As DataColumn
        
        Private columnqTranMethod As DataColumn
        
        Private columnqFundCode As DataColumn
        
        ''' <summary>
        ''' The six date-named fields from columnTradeDate to columnRevDate sit together in
        ''' declaration order; the other date-named fields (columnPurchaseDate, columnCapProcDate,
        ''' columnProcessDate, columnDealerKeyInDate, columnKeyInDate) are declared further down.
        ''' </summary>
        Private columnTradeDate As DataColumn
        
        Private columnValueDate As DataColumn
        
        Private columnPayDate As DataColumn
        
        Private columnMaturityDate As DataColumn
        
        Private columnAccDate As DataColumn
        
        Private columnRevDate As DataColumn
        
        Private columnqCPCode As DataColumn
        
        Private columnTranPrice As DataColumn
        
        Private columnfTranRefPrice As DataColumn
        
        Private columnWSPrice As DataColumn
        
        Private columnWSYTM As DataColumn
        
        Private columnWSProfit As DataColumn
        
        Private columnWSSettledValue As DataColumn
        
        Private columnSettCurrency As DataColumn
        
        Private columnqBankAccNo As DataColumn
        
        Private columnPaymentEntity As DataColumn
        
        Private columnqStockCode As DataColumn
        
        Private columnStockName As DataColumn
        
        Private columnContractNote As DataColumn
        
        Private columnExchgRateSF As DataColumn
        
        Private columnTranYTM As DataColumn
        
        Private columnSellYTM As DataColumn
        
        Private columnAmortYTM As DataColumn
        
        Private columnUnitFaceValue As DataColumn
        
        Private columnCummFV As DataColumn
        
        Private columnBaseMasterUnits As DataColumn
        
        ''' <summary>
        ''' Fields from columnCostSC through columnTranFXGnL are declared as a block; only their
        ''' names and their DataColumn type are fixed here, and their data types, defaults and
        ''' nullability are not set anywhere in this part of the class.
        ''' </summary>
        Private columnCostSC As DataColumn
        
        Private columnCostFC As DataColumn
        
        Private columnCummCost As DataColumn
        
        Private columnSCGrossProceed As DataColumn
        
        Private columnSCTranNetProceed As DataColumn
        
        Private columnSCNetInvAmt As DataColumn
        
        Private columnTranSCControl As DataColumn
        
        Private columnSCNetProceed As DataColumn
        
        Private columnTranProceed As DataColumn
        
        Private columnTranBuyCapital As DataColumn
        
        Private columnTranIncome As DataColumn
        
        Private columnTranGains As DataColumn
        
        Private columnTranAmortAccre As DataColumn
        
        Private columnTranPreAcq As DataColumn
        
        Private columnTranExpenses As DataColumn
        
        Private columnTranFXGnL As DataColumn
        
        Private columnMarriedDeal As DataColumn
        
        ''' <summary>
        ''' The fee- and tax-named fields from columnBrokerageFee to columnCustodianFeeFC are
        ''' likewise plain DataColumn references; nothing in this class computes, totals or
        ''' validates their values.
        ''' </summary>
        Private columnBrokerageFee As DataColumn
        
        Private columnClearingFee As DataColumn
        
        Private columnStampDuty As DataColumn
        
        Private columnOtherFee As DataColumn
        
        Private columnVAT As DataColumn
        
        Private columnVATF As DataColumn
        
        Private columnSalesTax As DataColumn
        
        Private columnTransactionLevy As DataColumn
        
        Private columnGSTRevCharge As DataColumn
        
        Private columnCustodianFeeCC As DataColumn
        
        Private columnCustodianFeeFC As DataColumn
        
        Private columnCustodianCode As DataColumn
        
        Private columnCustCurrency As DataColumn
        
        Private columnSettFlag As DataColumn
        
        ''' <summary>
        ''' Fields from columnReversalFlag onward have no matching Column property in this part of
        ''' the class; code in this class reaches them only through the fields themselves.
        ''' </summary>
        Private columnReversalFlag As DataColumn
        
        Private columnTrialBalanceRef As DataColumn
        
        Private columnqMasterID As DataColumn
        
        Private columnqEvtDeclareID As DataColumn
        
        Private columnPurchaseDate As DataColumn
        
        Private columnCapProcDate As DataColumn
        
        Private columnProcessDate As DataColumn
        
        Private columnCrossTrade As DataColumn
        
        Private columnContraTrade As DataColumn
        
        Private columnLCD As DataColumn
        
        Private columnNCD As DataColumn
        
        Private columnParcelID As DataColumn
        
        Private columnSellParcelID As DataColumn
        
        Private columnCshRollOverFlag As DataColumn
        
        Private columnShortSellStatus As DataColumn
        
        Private columnqInvType As DataColumn
        
        Private columnCshTrnAccruedValuation As DataColumn
        
        Private columnParcelAveFlag As DataColumn
        
        Private columnZeroRatePriceOK As DataColumn
        
        Private columnValMethod As DataColumn
        
        Private columnRecalcTran As DataColumn
        
        Private columnUPFrCharRate As DataColumn
        
        Private columnUPFrCharAmt As DataColumn
        
        Private columnCpgUpFrAmt As DataColumn
        
        Private columnBaseCommRate As DataColumn
        
        Private columnBaseCommAmt As DataColumn
        
        Private columnCpgCommAmt As DataColumn
        
        Private columnServiceFee As DataColumn
        
        Private columnHWM As DataColumn
        
        Private columnqAgentCode As DataColumn
        
        Private columnTotalComm As DataColumn
        
        Private columnDealerKeyInDate As DataColumn
        
        Private columnDealerKeyInBy As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        Private columnbranch As DataColumn
        
        Private columnFundCurrency As DataColumn
        
        Private columnStockCurrency As DataColumn
        
        Private columnDenomPrice As DataColumn
        
        ''' <summary>
        ''' Creates an empty table under the fixed name SELDALIX_GenerateEODTransaction, which is
        ''' the key used to find the table in a DataSet's Tables collection and the element name it
        ''' uses in XML. BeginInit and EndInit bracket InitClass so that the setup InitClass
        ''' performs is completed as one initialization step; calling InitClass outside that bracket
        ''' or reordering the three calls changes when the table finishes initializing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SELDALIX_GenerateEODTransaction"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds a table that copies only table-level settings from an existing DataTable: name,
        ''' case sensitivity, locale, namespace, prefix and minimum capacity. No columns, rows or
        ''' constraints are copied. The source table must belong to a DataSet, because table.DataSet
        ''' is dereferenced in the comparisons below and a table without one would raise
        ''' NullReferenceException there.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source overrides its dataset's value; when the
            ' two agree the new table keeps its default, which follows whatever dataset it is
            ' later added to.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString text, which is the culture name; for example
            ' a source table on "en-GB" inside a dataset on "en-US" gives differing strings, so
            ' the table's own locale is copied, while matching names leave the new table's Locale
            ' untouched.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule as the two checks above: copied only when the source
            ' table's value differs from its dataset's, so an inherited namespace stays inherited.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, since neither is compared
            ' with a dataset-level value here.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Restores the table from serialized state. The base constructor rebuilds the table from
        ''' info first, and InitVars runs only afterwards, so it sees the restored table; moving the
        ''' InitVars call before MyBase.New is not allowed in Visual Basic and any other reordering
        ''' would make it run against an empty table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the backing field itself, not a copy, because DataColumn is a reference type;
        ''' setting properties such as Caption or AllowDBNull on the result changes the table's own
        ''' column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTrxIDColumn() As DataColumn
            Get
                Return Me.columnqEventTrxID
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
        Public ReadOnly Property qProductTypeColumn() As DataColumn
            Get
                Return Me.columnqProductType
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
        Public ReadOnly Property qVoucherIDColumn() As DataColumn
            Get
                Return Me.columnqVoucherID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MasterBuyIDColumn() As DataColumn
            Get
                Return Me.columnMasterBuyID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTranMethodColumn() As DataColumn
            Get
                Return Me.columnqTranMethod
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        ''' <summary>
        ''' Like every Column property in this class, this getter has no logic of its own and
        ''' returns whatever column object the backing field currently holds.
        ''' </summary>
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
        Public ReadOnly Property PayDateColumn() As DataColumn
            Get
                Return Me.columnPayDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccDateColumn() As DataColumn
            Get
                Return Me.columnAccDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RevDateColumn() As DataColumn
            Get
                Return Me.columnRevDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        ''' <summary>
        ''' Returns columnTranPrice unchanged; callers can pass the result to DataRow indexers or
        ''' Select filters by object rather than by name, so renaming the underlying column does not
        ''' break them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranPriceColumn() As DataColumn
            Get
                Return Me.columnTranPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fTranRefPriceColumn() As DataColumn
            Get
                Return Me.columnfTranRefPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WSPriceColumn() As DataColumn
            Get
                Return Me.columnWSPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WSYTMColumn() As DataColumn
            Get
                Return Me.columnWSYTM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WSProfitColumn() As DataColumn
            Get
                Return Me.columnWSProfit
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WSSettledValueColumn() As DataColumn
            Get
                Return Me.columnWSSettledValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettCurrencyColumn() As DataColumn
            Get
                Return Me.columnSettCurrency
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
        Public ReadOnly Property PaymentEntityColumn() As DataColumn
            Get
                Return Me.columnPaymentEntity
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
        Public ReadOnly Property StockNameColumn() As DataColumn
            Get
                Return Me.columnStockName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContractNoteColumn() As DataColumn
            Get
                Return Me.columnContractNote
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
        Public ReadOnly Property TranYTMColumn() As DataColumn
            Get
                Return Me.columnTranYTM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SellYTMColumn() As DataColumn
            Get
                Return Me.columnSellYTM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortYTMColumn() As DataColumn
            Get
                Return Me.columnAmortYTM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CummFVColumn() As DataColumn
            Get
                Return Me.columnCummFV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseMasterUnitsColumn() As DataColumn
            Get
                Return Me.columnBaseMasterUnits
            End Get
        End Property
        
        ''' <summary>
        ''' Returns columnCostSC unchanged; the cost-named properties that follow (CostFC, CummCost)
        ''' are separate columns with no calculated link between them in this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As DataColumn
            Get
                Return Me.columnCostFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CummCostColumn() As DataColumn
            Get
                Return Me.columnCummCost
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SCGrossProceedColumn() As DataColumn
            Get
                Return Me.columnSCGrossProceed
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SCTranNetProceedColumn() As DataColumn
            Get
                Return Me.columnSCTranNetProceed
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SCNetInvAmtColumn() As DataColumn
            Get
                Return Me.columnSCNetInvAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranSCControlColumn() As DataColumn
            Get
                Return Me.columnTranSCControl
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SCNetProceedColumn() As DataColumn
            Get
                Return Me.columnSCNetProceed
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranProceedColumn() As DataColumn
            Get
                Return Me.columnTranProceed
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranBuyCapitalColumn() As DataColumn
            Get
                Return Me.columnTranBuyCapital
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranIncomeColumn() As DataColumn
            Get
                Return Me.columnTranIncome
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranGainsColumn() As DataColumn
            Get
                Return Me.columnTranGains
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranAmortAccreColumn() As DataColumn
            Get
                Return Me.columnTranAmortAccre
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranPreAcqColumn() As DataColumn
            Get
                Return Me.columnTranPreAcq
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranExpensesColumn() As DataColumn
            Get
                Return Me.columnTranExpenses
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranFXGnLColumn() As DataColumn
            Get
                Return Me.columnTranFXGnL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarriedDealColumn() As DataColumn
            Get
                Return Me.columnMarriedDeal
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerageFeeColumn() As DataColumn
            Get
                Return Me.columnBrokerageFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClearingFeeColumn() As DataColumn
            Get
                Return Me.columnClearingFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampDutyColumn() As DataColumn
            Get
                Return Me.columnStampDuty
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherFeeColumn() As DataColumn
            Get
                Return Me.columnOtherFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VATColumn() As DataColumn
            Get
                Return Me.columnVAT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VATFColumn() As DataColumn
            Get
                Return Me.columnVATF
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SalesTaxColumn() As DataColumn
            Get
                Return Me.columnSalesTax
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TransactionLevyColumn() As DataColumn
            Get
                Return Me.columnTransactionLevy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTRevChargeColumn() As DataColumn
            Get
                Return Me.columnGSTRevCharge
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianFeeCCColumn() As DataColumn
            Get
                Return Me.columnCustodianFeeCC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianFeeFCColumn() As DataColumn
            Get
                Return Me.columnCustodianFeeFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianCodeColumn() As DataColumn
            Get
                Return Me.columnCustodianCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustCurrencyColumn() As DataColumn
            Get
                Return Me.columnCustCurrency
            End Get
        End Property
        
        ''' <summary>
        ''' Last of the read-only column accessors in declaration order; like the others it returns
        ''' its field with no check, so it yields Nothing whenever columnSettFlag has not been
        ''' assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettFlagColumn() As DataColumn
            Get
                Return Me.columnSettFlag
            End Get
        End Property
        
        ''' <summary>
        ''' The four row events share one handler type,
        ''' SELDALIX_GenerateEODTransactionRowChangeEventHandler; subscribers attach with AddHandler
        ''' or Handles, and a handler runs only when the table raises the event with RaiseEvent.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GenerateEODTransactionRowChanging As SELDALIX_GenerateEODTransactionRowChangeEventHandler
        
        ''' <summary>
        ''' Changed is declared separately from Changing so subscribers can choose whether to act
        ''' before or after a row change; the names alone fix no order, which depends on where the
        ''' table raises them.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GenerateEODTransactionRowChanged As SELDALIX_GenerateEODTransactionRowChangeEventHandler
        
        ''' <summary>
        ''' Deleting uses the same handler type as the change events, so a single method can handle
        ''' all four events for this table.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GenerateEODTransactionRowDeleting As SELDALIX_GenerateEODTransactionRowChangeEventHandler
        
        ''' <summary>
        ''' Deleted is the last of the four typed row events; removing a handler that was never
        ''' added has no effect on the event.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GenerateEODTransactionRowDeleted As SELDALIX_GenerateEODTransactionRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
