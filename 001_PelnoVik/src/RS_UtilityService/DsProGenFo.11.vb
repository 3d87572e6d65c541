' Extends the DsProGenFo data set with two of its nested table classes: a transaction table that
' describes itself to XML serialization, and a transaction history table. The history table holds
' one DataColumn field per column, typed row indexing and typed row events. GetTypedTableSchema
' returns a complex type that points at the data set's schema, and it adds that schema to the
' caller's XmlSchemaSet unless an existing schema for the same namespace passes a byte-by-byte
' comparison. The history table can be built empty by name, from another DataTable's table-level
' settings, or from serialization data.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_UtilityService
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class FoDORDAVIOTransactionTrnDataTable
            Inherits TypedTableBase(Of FoDORDAVIOTransactionTrnRow)
            
            ''' <summary>
            ''' Takes the schema set being built and returns the complex type describing this table.
            ''' As a side effect it may add the whole DsProGenFo schema to xs. The returned type is
            ''' the same object whichever branch runs, so the comparison below only decides whether
            ''' xs gains a schema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' type carries no elements of its own, only the two wildcard particles and two
                ' fixed attributes built below.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DsProGenFo instance supplies the namespace and the serializable
                ' schema. Nothing else about it is kept once the method returns.
                Dim ds As DsProGenFo = New DsProGenFo()
                ' First wildcard: elements from the XML Schema namespace may appear any number of
                ' times, including not at all, and Lax processing validates them only where a
                ' matching declaration is available.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how an unbounded MaxOccurs is expressed on a schema
                ' particle.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: at least one element from the DataSet diffgram namespace is
                ' required. MaxOccurs is not set, so it keeps the particle default of one.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record which data set namespace and which table type
                ' this complex type stands for, so a schema reader can map it back to this class.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' ds.Namespace is read from the fresh instance, so it is the namespace DsProGenFo
                ' assigns itself on construction, not one a caller may have set on some other
                ' instance.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' tableTypeName names the transaction table class, not the history class declared
                ' further down.
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoDORDAVIOTransactionTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' GetSchemaSerializable returns the schema of the whole data set, not only this
                ' table. Its TargetNamespace is the key used to look for a copy already in xs.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A duplicate check is only needed when xs already holds at least one schema under
                ' the same target namespace. Otherwise execution falls straight through to the Add
                ' at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 receives the candidate schema once. s2 is reused for each existing schema
                    ' in turn, which is why it is truncated before every write.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate is written before the loop because it does not change
                        ' between iterations; only s2 is rewritten.
                        dsSchema.Write(s1)
                        ' xs.Schemas with a namespace yields every schema registered under that
                        ' target namespace, so more than one candidate may have to be compared.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' SetLength(0) discards the previous schema's bytes. Without it, a
                            ' shorter schema written after a longer one would leave stale bytes
                            ' behind and make the lengths disagree.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first as a cheap filter. For example, a
                            ' 4,210-byte candidate against a 4,198-byte existing schema moves on
                            ' to the next schema without reading a single byte.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because the writes above left each one
                                ' positioned at its end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty and all the work happens in the
                                ' condition. Each pass reads one byte from each stream and
                                ' continues while s1 still has bytes and the two bytes match. For
                                ' two identical 3-byte streams, three passes read bytes one to
                                ' three, s1.Position reaches 3, and the loop stops. Two empty
                                ' streams stop on the first test without reading anything.
                                Do
                                    
                                    
                                Loop While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                ' The method treats reaching the end of s1 as a match. It returns
                                ' the type at once, so dsSchema is not added to xs a second time.
                                If (s1.Position = s1.Length) Then
                                    ' This early return still passes through the Finally block, so
                                    ' both streams are closed before the caller gets the type.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally runs on every exit from the Try: the early Return inside the
                        ' loop, the loop running out of schemas, or an exception thrown while
                        ' writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        ' s2 is closed separately from s1 so that both streams are released even
                        ' when only one comparison ran.
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the target namespace, or when none of the
                ' existing ones passed the comparison. After this Add, later calls with the same
                ' xs find the namespace present and go through the comparison instead.
                xs.Add(dsSchema)
                ' Returned unchanged from the early-return path, so callers cannot tell from the
                ' result whether xs was modified.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FoDORDAVIOTransactionTrnHstDataTable
            Inherits TypedTableBase(Of FoDORDAVIOTransactionTrnHstRow)
            
            ''' <summary>
            ''' Each DataColumn field in this block caches one column of the history table. The
            ''' matching ...Column property returns the field directly, with no lookup by name.
            ''' </summary>
            Private columnHistoryDate As DataColumn
            
            ''' <summary>
            ''' Fields whose names start with q are declared and exposed exactly like the rest.
            ''' Nothing in this class treats them differently.
            ''' </summary>
            Private columnqTempTrnID As DataColumn
            
            Private columnqBatchID As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnqTranMethod As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnqUniqueRef As DataColumn
            
            ''' <summary>
            ''' The date, amount, fee and flag fields from here on are all plain DataColumn
            ''' references. Their data types and defaults live on the DataColumn objects, not on
            ''' these declarations.
            ''' </summary>
            Private columnAccDate As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnSettleDate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnSettCurrency As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnTranPrice As DataColumn
            
            Private columnExchgRateSF As DataColumn
            
            Private columnGrossProceed As DataColumn
            
            Private columnNetProceed As DataColumn
            
            Private columnNetProceedFC As DataColumn
            
            Private columnSaleCostFC As DataColumn
            
            Private columnSaleCostSC As DataColumn
            
            Private columnBuyParcelID As DataColumn
            
            Private columnYieldRate As DataColumn
            
            Private columnAccInt As DataColumn
            
            Private columnInterestToMaturity As DataColumn
            
            Private columnRolloverFlag As DataColumn
            
            Private columnIslamicFlag As DataColumn
            
            Private columnExpBrokerageFee As DataColumn
            
            Private columnExpClearingFee As DataColumn
            
            Private columnExpStampDuty As DataColumn
            
            Private columnExpTax As DataColumn
            
            Private columnExpOtherFee As DataColumn
            
            Private columnCorpExIncome As DataColumn
            
            Private columnCorpExTax As DataColumn
            
            Private columnCorpExFee As DataColumn
            
            Private columnCorpExSettCurrency As DataColumn
            
            Private columnOtherRef As DataColumn
            
            Private columnExercisePrice As DataColumn
            
            Private columnExerciseDate As DataColumn
            
            Private columnCallDate As DataColumn
            
            Private columnLCD As DataColumn
            
            Private columnNCD As DataColumn
            
            Private columnNewStockCode As DataColumn
            
            Private columnCurrencyPair As DataColumn
            
            ''' <summary>
            ''' UploadFlag, ErrDesc and ValidationResult are stored the same way as the trade
            ''' columns, so status values travel in the same rows as the transaction data.
            ''' </summary>
            Private columnUploadFlag As DataColumn
            
            Private columnErrDesc As DataColumn
            
            Private columnValidationResult As DataColumn
            
            Private columnFileCategory As DataColumn
            
            Private columnRecordSeq As DataColumn
            
            ''' <summary>
            ''' qAssetAccType is the last column field; its property is the last column accessor
            ''' before Count.
            ''' </summary>
            Private columnqAssetAccType As DataColumn
            
            ''' <summary>
            ''' Builds an empty history table that belongs to no DataSet. A caller must add it to a
            ''' DsProGenFo, or to another DataSet, before relations or the data set's namespace
            ''' apply to it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TableName is set before InitClass, so anything built during initialization sees
                ' the final name "FoDORDAVIOTransactionTrnHst".
                MyBase.New
                Me.TableName = "FoDORDAVIOTransactionTrnHst"
                ' BeginInit and EndInit bracket InitClass as one initialization batch under the
                ' DataTable ISupportInitialize contract. EndInit must come after InitClass so
                ' initialization completes only once the table has been set up.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings, not columns or rows, from an existing DataTable. table
            ''' must belong to a DataSet, because table.DataSet is dereferenced below; a table with
            ''' no DataSet raises NullReferenceException there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                ' The name is copied as-is, so the new table can replace the source under the same
                ' TableName.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Otherwise the new table keeps following whichever
                ' DataSet it is later added to. Example: a case-insensitive table in a
                ' case-sensitive DataSet has its False copied, while a table that matches its
                ' DataSet copies nothing.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their ToString names, so two distinct CultureInfo
                ' objects for the same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' A namespace equal to the DataSet's is not copied, so the new table picks up the
                ' namespace of the DataSet it joins.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, whatever the source's
                ' DataSet holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when a serialized history table is restored. The base constructor rebuilds the
            ''' table from info, and only then does InitVars run, so it works on the restored table
            ''' rather than an empty one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached field without searching Columns by name, so the result is
            ''' whatever DataColumn the field refers to at the time of the call.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            ''' <summary>
            ''' Like every column property here, this one is read-only. Callers may change settings
            ''' on the returned column but cannot change which column the property exposes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTempTrnIDColumn() As DataColumn
                Get
                    Return Me.columnqTempTrnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBatchIDColumn() As DataColumn
                Get
                    Return Me.columnqBatchID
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
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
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
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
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
            Public ReadOnly Property qUniqueRefColumn() As DataColumn
                Get
                    Return Me.columnqUniqueRef
                End Get
            End Property
            
            ''' <summary>
            ''' Date columns such as AccDate are reached the same way as the key columns; any date
            ''' conversion happens on the column or row, not in this accessor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As DataColumn
                Get
                    Return Me.columnAccDate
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
            Public ReadOnly Property SettleDateColumn() As DataColumn
                Get
                    Return Me.columnSettleDate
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
            Public ReadOnly Property SettCurrencyColumn() As DataColumn
                Get
                    Return Me.columnSettCurrency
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
            Public ReadOnly Property TranPriceColumn() As DataColumn
                Get
                    Return Me.columnTranPrice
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
            Public ReadOnly Property GrossProceedColumn() As DataColumn
                Get
                    Return Me.columnGrossProceed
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
            Public ReadOnly Property NetProceedFCColumn() As DataColumn
                Get
                    Return Me.columnNetProceedFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SaleCostFCColumn() As DataColumn
                Get
                    Return Me.columnSaleCostFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SaleCostSCColumn() As DataColumn
                Get
                    Return Me.columnSaleCostSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyParcelIDColumn() As DataColumn
                Get
                    Return Me.columnBuyParcelID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property YieldRateColumn() As DataColumn
                Get
                    Return Me.columnYieldRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccIntColumn() As DataColumn
                Get
                    Return Me.columnAccInt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InterestToMaturityColumn() As DataColumn
                Get
                    Return Me.columnInterestToMaturity
                End Get
            End Property
            
            ''' <summary>
            ''' The flag columns are exposed as plain DataColumn objects, so reading their values
            ''' goes through a row, not through this property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RolloverFlagColumn() As DataColumn
                Get
                    Return Me.columnRolloverFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IslamicFlagColumn() As DataColumn
                Get
                    Return Me.columnIslamicFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpBrokerageFeeColumn() As DataColumn
                Get
                    Return Me.columnExpBrokerageFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpClearingFeeColumn() As DataColumn
                Get
                    Return Me.columnExpClearingFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpStampDutyColumn() As DataColumn
                Get
                    Return Me.columnExpStampDuty
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpTaxColumn() As DataColumn
                Get
                    Return Me.columnExpTax
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpOtherFeeColumn() As DataColumn
                Get
                    Return Me.columnExpOtherFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CorpExIncomeColumn() As DataColumn
                Get
                    Return Me.columnCorpExIncome
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CorpExTaxColumn() As DataColumn
                Get
                    Return Me.columnCorpExTax
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CorpExFeeColumn() As DataColumn
                Get
                    Return Me.columnCorpExFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CorpExSettCurrencyColumn() As DataColumn
                Get
                    Return Me.columnCorpExSettCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherRefColumn() As DataColumn
                Get
                    Return Me.columnOtherRef
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExercisePriceColumn() As DataColumn
                Get
                    Return Me.columnExercisePrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExerciseDateColumn() As DataColumn
                Get
                    Return Me.columnExerciseDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CallDateColumn() As DataColumn
                Get
                    Return Me.columnCallDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NewStockCodeColumn() As DataColumn
                Get
                    Return Me.columnNewStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurrencyPairColumn() As DataColumn
                Get
                    Return Me.columnCurrencyPair
                End Get
            End Property
            
            ''' <summary>
            ''' Code that filters or sorts rows by status can pass this column instead of the
            ''' literal column name, which avoids spelling mistakes in the name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadFlagColumn() As DataColumn
                Get
                    Return Me.columnUploadFlag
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
            Public ReadOnly Property ValidationResultColumn() As DataColumn
                Get
                    Return Me.columnValidationResult
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FileCategoryColumn() As DataColumn
                Get
                    Return Me.columnFileCategory
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RecordSeqColumn() As DataColumn
                Get
                    Return Me.columnRecordSeq
                End Get
            End Property
            
            ''' <summary>
            ''' Last column accessor; it returns its field exactly as the earlier ones do.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) keeps Count out of designer property grids. The value mirrors
            ''' Rows.Count, so an empty table gives 0 and valid indexes for Item run from 0 to Count
            ''' - 1.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' No rows are filtered, so deleted rows that are still held in Rows are
                    ' counted as well.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' As the Default property, it lets callers write table(i) to get a typed row without
            ''' naming Item or casting.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOTransactionTrnHstRow
                Get
                    ' The index is passed straight to Rows, so a value below zero or not below
                    ' Count throws IndexOutOfRangeException. The cast to FoDORDAVIOTransactionTrnHstRow
                    ' fails if the row at that index is of another type.
                    Return CType(Me.Rows(index),FoDORDAVIOTransactionTrnHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers receive arguments typed to FoDORDAVIOTransactionTrnHstRow, so they can read the
            ''' row's columns without casting.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOTransactionTrnHstRowChanging As FoDORDAVIOTransactionTrnHstRowChangeEventHandler
            
            ''' <summary>
            ''' Declared with the same handler type as the Changing event, so one handler method
            ''' with a typed row argument can be attached to both.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOTransactionTrnHstRowChanged As FoDORDAVIOTransactionTrnHstRowChangeEventHandler
            
            ''' <summary>
            ''' Shares that handler type as well, so handlers for all three typed events take the
            ''' same arguments.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOTransactionTrnHstRowDeleting As FoDORDAVIOTransactionTrnHstRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
