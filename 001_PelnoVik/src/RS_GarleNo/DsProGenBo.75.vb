Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class v_LorvoVexPositionTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of v_LorvoVexPositionTrnRow)
            
            ''' <summary>
            ''' This returns the XML schema type for the table when the table is exposed through XML
            ''' serialization. The type's content is open: any number of XML Schema elements,
            ''' followed by exactly one diffgram element. As a side effect, the data set's own
            ''' schema is registered in xs, at most once per distinct content.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The complex type is built without a name, so it describes the table's element
                ' inline. The caller gets the same object back whether or not the data set schema
                ' ends up being added to xs.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                ' Items in this sequence must appear in the order they are added: first the
                ' optional schema content, then the diffgram element.
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new data set is created here only to read its Namespace and its serializable
                ' schema. No rows are loaded into it.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' any1 and any2 are separate wildcard objects, each with its own namespace and
                ' occurrence limits, so the two slots are set up independently of each other.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' This slot takes the inline schema that can precede the data. MinOccurs 0 makes
                ' that schema optional.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' Occurrence counts on XmlSchemaParticle are typed as Decimal, which is why zero
                ' is passed as a Decimal value.
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates this content only where a matching declaration can be
                ' found, and accepts it otherwise.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                ' any1 is added first, so schema content is accepted only before the diffgram and
                ' never after it.
                sequence.Items.Add(any1)
                ' The second wildcard starts with fresh settings. Nothing set on any1 carries over
                ' to it.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' This is the namespace DataSet uses for its DiffGram format, which carries the
                ' row data together with its change state.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs is 1 and MaxOccurs keeps its default of 1, so exactly one diffgram
                ' element must follow the optional schema content.
                any2.MinOccurs = New Decimal(1)
                ' Lax is set on this wildcard too, so the diffgram content is checked the same way
                ' as the schema content before it.
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                ' Adding any2 after any1 makes the diffgram the last item of the sequence.
                ' Example: a schema element followed by a diffgram matches, but a diffgram
                ' followed by a schema element does not.
                sequence.Items.Add(any2)
                ' Both attributes are attached to the complex type itself, not to the particle, so
                ' they sit on the table's element rather than inside its content.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                ' The attribute is named by a plain string, with no namespace of its own set on
                ' it.
                attribute1.Name = "namespace"
                ' The fixed value ties the serialized type to this data set's namespace. A
                ' consumer can then match the type back to the schema added to xs.
                attribute1.FixedValue = ds.Namespace
                ' ds.Namespace is read once and fixed into the schema. A later change to some
                ' other data set's namespace does not alter the type already returned.
                type.Attributes.Add(attribute1)
                ' A second attribute object is needed because each XmlSchemaAttribute carries
                ' exactly one name and one fixed value.
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' A fixed table type name lets the receiving side tell which typed table the
                ' content belongs to.
                attribute2.FixedValue = "v_LorvoVexPositionTrnDataTable"
                ' The fixed value is a literal string, so it does not follow a rename of the
                ' class. After such a rename the two would no longer match.
                type.Attributes.Add(attribute2)
                ' Items were added to sequence before this assignment. sequence is held by
                ' reference, so assigning it earlier or later gives the same type.
                type.Particle = sequence
                ' The schema comes from the local data set ds. Its TargetNamespace is read on the
                ' next line without a check, so this call has to return a schema object rather
                ' than Nothing.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte-by-byte comparison below runs only when the set already holds a schema
                ' in this data set's namespace. An identical schema that is already present is not
                ' added a second time. Adding it again would put duplicate global declarations
                ' into the set and stop it from compiling.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both streams are created before Try, so the Finally block can always reach
                    ' them. s1 holds the data set schema and s2 holds each candidate in turn.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    ' A MemoryStream keeps its bytes in memory, which lets the comparison rewind
                    ' both streams through Position and read them again.
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        ' schema is declared outside the loop and reassigned for each candidate.
                        ' It starts as Nothing and is read only after the cast has filled it.
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The data set schema is serialized only once, before the loop, because
                        ' every candidate is compared against these same bytes.
                        dsSchema.Write(s1)
                        ' Only schemas registered under the same target namespace are candidates
                        ' for a match.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        ' Contains returned True, so this collection holds at least one schema and
                        ' the loop body runs at least once. When MoveNext returns False with no
                        ' match found, control falls through to xs.Add below.
                        Do While schemas.MoveNext
                            ' The non-generic enumerator yields plain Object values, so each one
                            ' is cast back to XmlSchema before it can be written.
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate schema. Truncating it first keeps
                            ' bytes from a longer earlier schema out of the comparison.
                            s2.SetLength(0)
                            ' SetLength(0) also moves Position back to 0. Write therefore starts
                            ' at the front of s2, and s2.Length ends up equal to the size of this
                            ' candidate alone.
                            schema.Write(s2)
                            ' Schemas that serialize to different lengths cannot be identical, so
                            ' the length check skips the byte loop for them.
                            If (s1.Length = s2.Length) Then
                                ' Both Write calls leave their stream positioned at the end, so
                                ' the streams are rewound here. Example: if both schemas take
                                ' 1,200 bytes and s1 stayed at position 1,200, the loop condition
                                ' would fail at once. The check below would then see Position =
                                ' Length and count any schema of the same size as a match.
                                s1.Position = 0
                                ' s2 is rewound for the matching reason. If it were left at its
                                ' end, every ReadByte on it would return -1, the first comparison
                                ' would fail, and no candidate could ever match.
                                s2.Position = 0
                                
                                ' This loop stops at the first byte that differs or at the end of
                                ' s1. The lengths were already found equal, so s2 is never read
                                ' past its end. ReadByte never has to return -1 before s1 is used
                                ' up.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The schema is
                                ' already in xs, so the type is returned without calling Add.
                                If (s1.Position = s1.Length) Then
                                    ' The first matching candidate ends the search. Later schemas
                                    ' in the same namespace are not compared.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop and any exception from Write.
                        If (Not (s1) Is Nothing) Then
                            ' Close on a MemoryStream releases it. After this the stream can no
                            ' longer be read or written.
                            s1.Close
                        End If
                        ' s2 is closed in the same way after s1. Neither close depends on whether
                        ' a match was found.
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This line runs when no schema in the set has this namespace, or when none of
                ' them matched byte for byte. A schema with the same namespace but any difference
                ' in content is still added.
                xs.Add(dsSchema)
                ' The type returned here has the same content as the one returned on the match
                ' path. The two paths differ only in whether xs gained a schema.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionTrnGetTrnMstExtDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionTrnGetTrnMstExtRow)
            
            ''' <summary>
            ''' Each of these fields holds one column of the table and is handed out by the
            ''' read-only property of the same name with "Column" appended. A field stays Nothing
            ''' until it is assigned.
            ''' </summary>
            Private columnqEventTrxID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Fields whose names begin with a lowercase q or f keep that prefix in their property
            ''' as well, for example qTrnCodeColumn and fTranRefPriceColumn.
            ''' </summary>
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnRemarks As Global.System.Data.DataColumn
            
            Private columnSettleID As Global.System.Data.DataColumn
            
            Private columnSettleGroup As Global.System.Data.DataColumn
            
            Private columnqVoucherID As Global.System.Data.DataColumn
            
            Private columnMasterBuyID As Global.System.Data.DataColumn
            
            Private columnqTranMethod As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqCDSAcc As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The date fields from TradeDate to RevDate are independent columns. The class sets no
            ''' order or relation between them.
            ''' </summary>
            Private columnTradeDate As Global.System.Data.DataColumn
            
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnPayDate As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnAccDate As Global.System.Data.DataColumn
            
            Private columnRevDate As Global.System.Data.DataColumn
            
            Private columnqAssetAccType As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnTranPrice As Global.System.Data.DataColumn
            
            Private columnfTranRefPrice As Global.System.Data.DataColumn
            
            Private columnWSPrice As Global.System.Data.DataColumn
            
            Private columnWSYTM As Global.System.Data.DataColumn
            
            Private columnWSProfit As Global.System.Data.DataColumn
            
            Private columnWSSettledValue As Global.System.Data.DataColumn
            
            Private columnSettCurrency As Global.System.Data.DataColumn
            
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            Private columnPaymentEntity As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnContractNote As Global.System.Data.DataColumn
            
            Private columnExchgRateSF As Global.System.Data.DataColumn
            
            Private columnTranYTM As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnCummFV As Global.System.Data.DataColumn
            
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnCummCost As Global.System.Data.DataColumn
            
            Private columnSCGrossProceed As Global.System.Data.DataColumn
            
            Private columnTranSCControl As Global.System.Data.DataColumn
            
            Private columnAccSCControl As Global.System.Data.DataColumn
            
            Private columnSCNetProceed As Global.System.Data.DataColumn
            
            Private columnAccSCNetProceed As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' From here on, the fields mostly alternate between a Tran name and an Acc name. The
            ''' two fields of a pair are distinct columns, and nothing in this class links them.
            ''' </summary>
            Private columnTranProceed As Global.System.Data.DataColumn
            
            Private columnAccProceed As Global.System.Data.DataColumn
            
            Private columnTranBuyCapital As Global.System.Data.DataColumn
            
            Private columnAccCapital As Global.System.Data.DataColumn
            
            Private columnTranIncome As Global.System.Data.DataColumn
            
            Private columnAccTI As Global.System.Data.DataColumn
            
            Private columnTranGains As Global.System.Data.DataColumn
            
            Private columnAccGain As Global.System.Data.DataColumn
            
            Private columnTranAmortAccre As Global.System.Data.DataColumn
            
            Private columnAccAmortAccre As Global.System.Data.DataColumn
            
            Private columnTranPreAcq As Global.System.Data.DataColumn
            
            Private columnAccPreAcq As Global.System.Data.DataColumn
            
            Private columnTranExpenses As Global.System.Data.DataColumn
            
            Private columnAccExpenses As Global.System.Data.DataColumn
            
            Private columnTranFXGnL As Global.System.Data.DataColumn
            
            Private columnAccFXGnL As Global.System.Data.DataColumn
            
            Private columnMarriedDeal As Global.System.Data.DataColumn
            
            Private columnBrokerageFee As Global.System.Data.DataColumn
            
            Private columnClearingFee As Global.System.Data.DataColumn
            
            Private columnStampDuty As Global.System.Data.DataColumn
            
            Private columnOtherFee As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' VAT and VATF are distinct fields that differ by one letter. Each one would need its
            ''' own property to be reached from outside the class.
            ''' </summary>
            Private columnVAT As Global.System.Data.DataColumn
            
            Private columnVATF As Global.System.Data.DataColumn
            
            Private columnSalesTax As Global.System.Data.DataColumn
            
            Private columnTransactionLevy As Global.System.Data.DataColumn
            
            Private columnGSTRevCharge As Global.System.Data.DataColumn
            
            Private columnCustodianFeeCC As Global.System.Data.DataColumn
            
            Private columnCustodianFeeFC As Global.System.Data.DataColumn
            
            Private columnCustodianCode As Global.System.Data.DataColumn
            
            Private columnCustDebitGL As Global.System.Data.DataColumn
            
            Private columnCustCreditGL As Global.System.Data.DataColumn
            
            Private columnCustSettleID As Global.System.Data.DataColumn
            
            Private columnCustCurrency As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' SettFlag and ReversalFlag are plain column fields. Nothing in this class reads their
            ''' values or acts on them.
            ''' </summary>
            Private columnSettFlag As Global.System.Data.DataColumn
            
            Private columnReversalFlag As Global.System.Data.DataColumn
            
            Private columnTrialBalanceRef As Global.System.Data.DataColumn
            
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnqEvtDeclareID As Global.System.Data.DataColumn
            
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnCapProcDate As Global.System.Data.DataColumn
            
            Private columnProcessDate As Global.System.Data.DataColumn
            
            Private columnCrossTrade As Global.System.Data.DataColumn
            
            Private columnContraTrade As Global.System.Data.DataColumn
            
            Private columnLCD As Global.System.Data.DataColumn
            
            Private columnNCD As Global.System.Data.DataColumn
            
            Private columnParcelID As Global.System.Data.DataColumn
            
            Private columnCshRollOverFlag As Global.System.Data.DataColumn
            
            Private columnShortSellStatus As Global.System.Data.DataColumn
            
            Private columnqInvType As Global.System.Data.DataColumn
            
            Private columnBCC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' DealerKeyInDate with DealerKeyInBy, and KeyInDate with KeyInBy, are two separate
            ''' pairs of fields. The class keeps no rule between them.
            ''' </summary>
            Private columnDealerKeyInDate As Global.System.Data.DataColumn
            
            Private columnDealerKeyInBy As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnFixedRate As Global.System.Data.DataColumn
            
            Private columnFloatRate As Global.System.Data.DataColumn
            
            Private columnFloatIndex As Global.System.Data.DataColumn
            
            Private columnFrequency As Global.System.Data.DataColumn
            
            Private columnDayCountBasis As Global.System.Data.DataColumn
            
            Private columnSecondCurrency As Global.System.Data.DataColumn
            
            Private columnValCode As Global.System.Data.DataColumn
            
            Private columnMstWSPrice As Global.System.Data.DataColumn
            
            Private columnSecFixedRate As Global.System.Data.DataColumn
            
            Private columnSecFloatIndex As Global.System.Data.DataColumn
            
            Private columnDerType As Global.System.Data.DataColumn
            
            Private columnSecondPrincipal As Global.System.Data.DataColumn
            
            Private columnUnderlyingAsset As Global.System.Data.DataColumn
            
            Private columnfPriceMultiple As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The base constructor yields an empty table with no columns, which the steps
                ' below then set up.
                MyBase.New
                ' TableName is set before BeginInit and InitClass, so the name is already in place
                ' while the table is being set up.
                Me.TableName = "pvLorvoVexPositionTrnGetTrnMstExt"
                ' InitClass runs between BeginInit and EndInit, so the table's setup is completed
                ' as one step by EndInit.
                Me.BeginInit
                ' Of the three constructors here, only this one calls InitClass. The serialization
                ' constructor calls InitVars instead, and the Friend constructor calls neither.
                Me.InitClass
                ' EndInit pairs with the BeginInit above. No Try guards these calls, so if
                ' InitClass throws, EndInit is not reached.
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this constructor when only user
            ''' code is being debugged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' This constructor copies table-level settings from an existing table into a new
                ' typed one. It adds no columns and copies no rows itself.
                MyBase.New
                ' table must not be Nothing. table.DataSet is also read in the checks below
                ' without a test, so the source table has to belong to a data set.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its data set's value. A table that simply inherited the value keeps
                ' inheriting it from whatever data set it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' Example: if the data set has CaseSensitive False and the source table has
                    ' True, the new table gets True. If both are False, nothing is set here.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name. Two separate CultureInfo instances
                ' with the same name count as equal, so no override is copied for them.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' The new table is given the source table's own CultureInfo object.
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    ' Namespace follows the same rule as CaseSensitive: when the strings are
                    ' equal, the value is left to be inherited.
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no data-set-level counterpart, so they are
                ' always copied.
                Me.Prefix = table.Prefix
                ' MinimumCapacity is the number of rows the table reserves room for up front.
                ' Copying it gives the new table the same starting size as the source.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' This is the ISerializable-style constructor that runtime deserialization looks for.
            ''' It is Protected, so only this class and its subclasses can call it directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base class restores the table from info and context first.
                MyBase.New(info, context)
                ' InitVars runs only after the base constructor has finished, so anything it reads
                ' from the table reflects the restored state rather than an empty table.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' This returns the cached column reference directly and looks nothing up by name. It
            ''' gives Nothing if the field has not been assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Returning the field itself means every caller shares one DataColumn object.
                    ' Setting its Caption or DefaultValue through this reference changes the
                    ' table's column for all of them.
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Code that indexes a row by this property fails to compile if the property is
                    ' renamed. A string key holding the column name would fail only when the line
                    ' runs.
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    ' The getter does not check that the column is still in the table's Columns
                    ' collection. If the column were removed, the field would still hand out the
                    ' removed object.
                    Return Me.columnqProductType
                End Get
            End Property
            
            ''' <summary>
            ''' The debugger attribute makes step-into skip this getter when only user code is
            ''' debugged, so stepping through a row access lands back in the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    ' Example: row(table.RemarksColumn) reads that row's Remarks value. Passing a
                    ' DataColumn instead of a name ties the lookup to this exact column object.
                    Return Me.columnRemarks
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleIDColumn() As Global.System.Data.DataColumn
                Get
                    ' A DataRow from another table cannot be read with this column. DataRow's
                    ' indexer throws an ArgumentException when the column does not belong to the
                    ' row's table.
                    Return Me.columnSettleID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleGroupColumn() As Global.System.Data.DataColumn
                Get
                    ' Each call returns the same reference as long as the field is not reassigned,
                    ' so a caller may keep it in a local variable across a loop over rows.
                    Return Me.columnSettleGroup
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qVoucherIDColumn() As Global.System.Data.DataColumn
                Get
                    ' If the field is still Nothing, calling a member on the result, such as
                    ' ColumnName, throws NullReferenceException. Code that runs before the columns
                    ' are set up has to check for Nothing first.
                    Return Me.columnqVoucherID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MasterBuyIDColumn() As Global.System.Data.DataColumn
                Get
                    ' The property name is the field name without its "column" prefix, plus a
                    ' "Column" suffix. Renaming one column means changing the field, this property
                    ' and every caller together.
                    Return Me.columnMasterBuyID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTranMethodColumn() As Global.System.Data.DataColumn
                Get
                    ' This column can also be passed to DataRow.IsNull to test for DBNull before
                    ' reading the value, which avoids an InvalidCastException when an empty cell
                    ' is converted to a typed value.
                    Return Me.columnqTranMethod
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' The same column reads the pre-edit value of an edited row:
                    ' row(table.qFundCodeColumn, DataRowVersion.Original) returns the value from
                    ' before the change, provided the row has an original version.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCDSAccColumn() As Global.System.Data.DataColumn
                Get
                    ' There is no Set block, so callers cannot replace the column object through
                    ' this property. Only code inside the class can change the field.
                    Return Me.columnqCDSAcc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
                Get
                    ' For sorting or filtering through a DataView, take ColumnName from this
                    ' property rather than typing the name, so the sort or filter string stays in
                    ' step with the column.
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    ' ValueDateColumn and TradeDateColumn return two separate fields, and nothing
                    ' here makes one depend on the other. Any rule between the two dates has to be
                    ' kept by the code that fills the rows.
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayDateColumn() As Global.System.Data.DataColumn
                Get
                    ' The getter only reads a field and has no side effects, so calling it from a
                    ' watch window or inside a tight loop changes nothing in the table.
                    Return Me.columnPayDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Accessing this property never creates or adds a column. If the field is
                    ' unset, it returns Nothing rather than building a column on demand.
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As Global.System.Data.DataColumn
                Get
                    ' The property hands back only the column object. The type of the values
                    ' stored under it is whatever DataType that column carries.
                    Return Me.columnAccDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RevDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Example: with two rows loaded, row0(table.RevDateColumn) and
                    ' row1(table.RevDateColumn) use the same column object and differ only in
                    ' which row's storage is read.
                    Return Me.columnRevDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
                Get
                    ' The lowercase q is part of the name as written, and the property keeps it,
                    ' so callers must use qAssetAccTypeColumn exactly.
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' The returned column belongs to this table, so it can be compared by
                    ' reference with DataColumnChangeEventArgs.Column in a ColumnChanged handler
                    ' to tell which column changed.
                    Return Me.columnqCPCode
                End Get
            End Property
            
            ''' <summary>
            ''' Every property here carries the same two attributes. Removing DebuggerNonUserCode
            ''' would change only how the debugger steps, not how the property behaves.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As Global.System.Data.DataColumn
                Get
                    ' TranPriceColumn and WSPriceColumn return different fields. Passing one where
                    ' the other is meant compiles without complaint and reads the wrong value.
                    Return Me.columnTranPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fTranRefPriceColumn() As Global.System.Data.DataColumn
                Get
                    ' The lowercase f prefix is kept as written in both the field and this
                    ' property.
                    Return Me.columnfTranRefPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WSPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWSPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WSYTMColumn() As Global.System.Data.DataColumn
                Get
                    ' DataTable.Select and Compute take expression strings, so those calls reach
                    ' this column through the ColumnName read from this property.
                    Return Me.columnWSYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WSProfitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWSProfit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WSSettledValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWSSettledValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    ' SettCurrencyColumn is a plain accessor. The class does not tie its value to
                    ' any other currency column, such as SecondCurrency or CustCurrency.
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    ' The reference stays valid as rows are added or removed, since changing rows
                    ' does not replace column objects.
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentEntityColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaymentEntity
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Assigning through row(table.qStockCodeColumn) = value raises the table's
                    ' ColumnChanging and ColumnChanged events for this column.
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ContractNoteColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnContractNote
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateSFColumn() As Global.System.Data.DataColumn
                Get
                    ' Only the column is returned here. The class does no conversion with this
                    ' column or any other rate column.
                    Return Me.columnExchgRateSF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    ' UnitFaceValueColumn and CummFVColumn are separate fields. The class computes
                    ' neither one from the other.
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CummFVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCummFV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
                Get
                    ' CostSCColumn and CostFCColumn differ only in their suffix. Mixing them up
                    ' compiles without a warning, so callers must check which suffix they need.
                    Return Me.columnCostSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CummCostColumn() As Global.System.Data.DataColumn
                Get
                    ' All these getters are ReadOnly and return fields, so this property can be
                    ' called before any row exists. Its result depends only on how the table was
                    ' set up.
                    Return Me.columnCummCost
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCGrossProceedColumn() As Global.System.Data.DataColumn
                Get
                    ' Expressions in other columns, or in Compute, refer to this column by name.
                    ' Renaming its ColumnName breaks those strings even though this property keeps
                    ' working.
                    Return Me.columnSCGrossProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranSCControlColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranSCControl
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccSCControlColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccSCControl
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccSCNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccSCNetProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranProceedColumn() As Global.System.Data.DataColumn
                Get
                    ' Each member of a Tran and Acc pair returns its own field. This class keeps
                    ' no link between the two values.
                    Return Me.columnTranProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranBuyCapitalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranBuyCapital
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccCapitalColumn() As Global.System.Data.DataColumn
                Get
                    ' AccCapitalColumn sits next to TranBuyCapitalColumn, but the two names are
                    ' not symmetric. Search for both spellings when changing either one.
                    Return Me.columnAccCapital
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranIncomeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranIncome
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccTIColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccTI
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranGainsColumn() As Global.System.Data.DataColumn
                Get
                    ' TranGainsColumn ends in Gains while its neighbour AccGainColumn ends in
                    ' Gain. The singular and plural forms must be typed exactly.
                    Return Me.columnTranGains
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccGainColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccGain
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPreAcqColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranPreAcq
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccPreAcqColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccPreAcq
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranExpensesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranExpenses
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccExpensesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccExpenses
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranFXGnLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranFXGnL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccFXGnLColumn() As Global.System.Data.DataColumn
                Get
                    ' Visual Basic matches identifiers without regard to case, so a caller writing
                    ' AccFxGnlColumn still reaches this property.
                    Return Me.columnAccFXGnL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarriedDealColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarriedDeal
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerageFeeColumn() As Global.System.Data.DataColumn
                Get
                    ' BrokerageFeeColumn starts the run of fee properties that ends with
                    ' OtherFeeColumn. Each returns its own field, and none of them sums or derives
                    ' another.
                    Return Me.columnBrokerageFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClearingFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClearingFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StampDutyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStampDuty
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherFeeColumn() As Global.System.Data.DataColumn
                Get
                    ' OtherFeeColumn is the last property in this declaration. The fields from
                    ' columnVAT onward have no property here and, being Private, are reachable
                    ' only inside the class.
                    Return Me.columnOtherFee
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
