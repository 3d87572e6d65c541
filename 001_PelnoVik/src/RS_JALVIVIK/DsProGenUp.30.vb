Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_BoGenerateGAVDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BoGenerateGAVRow)
        
        ''' <summary>
        ''' Runs after a row change has been applied. MyBase.OnRowChanged goes first, so the untyped
        ''' RowChanged event and the base handling finish before any typed subscriber runs. The
        ''' typed event is then raised with the same DataRowAction. Testing the VB backing field
        ''' sp_BoGenerateGAVRowChangedEvent means no sp_BoGenerateGAVRowChangeEvent object is built
        ''' when nobody has subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_BoGenerateGAVRowChangedEvent) Is Nothing) Then
                ' CType converts the untyped e.Row to the typed row class. A row of any other
                ' class would make it throw InvalidCastException, and that exception would surface
                ' from whatever operation fired the notification.
                RaiseEvent sp_BoGenerateGAVRowChanged(Me, New sp_BoGenerateGAVRowChangeEvent(CType(e.Row,sp_BoGenerateGAVRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a proposed change is applied. The base call runs first and the typed
        ''' RowChanging event second, so untyped handlers see the change before typed ones. An
        ''' exception from either kind of handler propagates out of the operation that made the
        ''' change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_BoGenerateGAVRowChangingEvent) Is Nothing) Then
                ' e.Action is passed through unchanged, so typed handlers can tell an add, change,
                ' commit or rollback apart in the same way untyped handlers can.
                RaiseEvent sp_BoGenerateGAVRowChanging(Me, New sp_BoGenerateGAVRowChangeEvent(CType(e.Row,sp_BoGenerateGAVRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after a row has been marked deleted. By then the row's Current version can no
        ''' longer be read: reading it throws DeletedRowInaccessibleException. Handlers of the typed
        ''' RowDeleted event therefore have to ask for DataRowVersion.Original to see the old
        ''' values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_BoGenerateGAVRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_BoGenerateGAVRowDeleted(Me, New sp_BoGenerateGAVRowChangeEvent(CType(e.Row,sp_BoGenerateGAVRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the delete takes effect, while the row's current values can still be read.
        ''' It keeps the same base-first, typed-second order as the other three overrides.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_BoGenerateGAVRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_BoGenerateGAVRowDeleting(Me, New sp_BoGenerateGAVRowChangeEvent(CType(e.Row,sp_BoGenerateGAVRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the row out of the Rows collection outright instead of marking it Deleted, so a
        ''' later adapter update will not see it as a delete to send. Passing a row that does not
        ''' belong to this table makes DataRowCollection.Remove throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_BoGenerateGAVRow(ByVal row As sp_BoGenerateGAVRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XmlSchemaComplexType that XML serialization uses for the table: a sequence of
        ''' two wildcards plus two fixed attributes, one naming the DataSet namespace and one naming
        ''' the table class. Each call creates a new DsProGenUp to read its Namespace and schema. As
        ''' a side effect, it puts that DataSet schema into xs. It returns early without adding when
        ''' a schema already in xs under the same target namespace passes the byte comparison below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenUp = New DsProGenUp()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' First wildcard: any number of elements, from zero upward, in the XML Schema
            ' namespace. Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded
            ' MaxOccurs. Lax processing validates such elements only when a matching declaration
            ' is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: the diffgram namespace, with MinOccurs 1 and MaxOccurs left at its
            ' default of 1. Exactly one diffgram element must therefore follow the schema
            ' elements.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Because the namespace attribute is fixed to the new DataSet's Namespace, any other
            ' value for that attribute fails validation against this type.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' tableTypeName is fixed to the table class name as a literal string. Renaming the
            ' class without changing this literal leaves the two out of step.
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_BoGenerateGAVDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' GetSchemaSerializable yields the DataSet's own schema. Its TargetNamespace decides
            ' which schemas already in xs are compared against it.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs holds nothing under that namespace, the whole comparison block is skipped
            ' and the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is written once into s1. Each candidate is then written into s2 and
                    ' compared with that single serialized copy.
                    dsSchema.Write(s1)
                    ' xs.Schemas with a namespace returns every schema registered under it, so
                    ' several candidates may be checked before a match ends the loop.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2, so bytes from a longer previous candidate
                        ' cannot remain behind the output of a shorter one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Different serialized lengths rule a candidate out without reading any
                        ' bytes. Only equal-length pairs go on to the byte-by-byte loop.
                        If (s1.Length = s2.Length) Then
                            ' Both positions go back to 0 because writing left s2 at its end and
                            ' an earlier comparison may have moved s1. s1 is rewound for every
                            ' candidate because the loop below advances it.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per step and stops at the first
                            ' unequal pair or once s1 is exhausted. For example, with two 3-byte
                            ' outputs whose first bytes differ, the first step reads one byte from
                            ' each stream, the comparison fails, and s1.Position is left at 1
                            ' rather than 3.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1.Position equal to s1.Length is taken as a match. The type is
                            ' returned and dsSchema is not added again, so xs does not gain a
                            ' second copy under the same namespace.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit from the Try. That
                    ' includes the early Return inside the loop and any exception thrown while a
                    ' schema is being written.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema under the target namespace or when no candidate passed
            ' the comparison. The DataSet schema is added, and the same complex type is returned
            ' as on the early-return path.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pBoAAAUPricingTrnSelectFundUPListByDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoAAAUPricingTrnSelectFundUPListByDateRow)
        
        ''' <summary>
        ''' Each columnXxx field holds the DataColumn for one column of the table. The matching
        ''' XxxColumn property hands it out as-is, so whatever DataColumn instance the table assigns
        ''' here is the one every caller of that property receives.
        ''' </summary>
        Private columnForeignFlag As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnFundName As Global.System.Data.DataColumn
        
        Private columnUTFlag As Global.System.Data.DataColumn
        
        Private columnFundCycle As Global.System.Data.DataColumn
        
        Private columnqValDate As Global.System.Data.DataColumn
        
        Private columnFrequency As Global.System.Data.DataColumn
        
        Private columnLastValDate As Global.System.Data.DataColumn
        
        Private columnBuyPrice As Global.System.Data.DataColumn
        
        Private columnSellPrice As Global.System.Data.DataColumn
        
        Private columnValPrice As Global.System.Data.DataColumn
        
        Private columnValPriceBF As Global.System.Data.DataColumn
        
        Private columnValPriceB4Dist As Global.System.Data.DataColumn
        
        Private columnSecReturn As Global.System.Data.DataColumn
        
        Private columnBenchReturn As Global.System.Data.DataColumn
        
        Private columnPriceChange As Global.System.Data.DataColumn
        
        Private columnPriceChangeChk As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' columnCshFXNGainBF and columnCshFXNGain are separate DataColumn fields whose names
        ''' differ only by the BF suffix. Code that picks between them by name has to match the
        ''' suffix exactly.
        ''' </summary>
        Private columnCshFXNGainBF As Global.System.Data.DataColumn
        
        Private columnCshFXNGain As Global.System.Data.DataColumn
        
        Private columnTranPnL As Global.System.Data.DataColumn
        
        Private columnUnrealisedGains As Global.System.Data.DataColumn
        
        Private columnNAVBF As Global.System.Data.DataColumn
        
        Private columnManJournal As Global.System.Data.DataColumn
        
        Private columnCheckZero As Global.System.Data.DataColumn
        
        Private columnFaceValueBF As Global.System.Data.DataColumn
        
        Private columnFaceValue As Global.System.Data.DataColumn
        
        Private columnFaceValueTran As Global.System.Data.DataColumn
        
        Private columnSecCostBF As Global.System.Data.DataColumn
        
        Private columnSecCost As Global.System.Data.DataColumn
        
        Private columnSecCostTran As Global.System.Data.DataColumn
        
        Private columnCheckZeroAll As Global.System.Data.DataColumn
        
        Private columnCheckTB As Global.System.Data.DataColumn
        
        Private columnCheckBS As Global.System.Data.DataColumn
        
        Private columnCheckBFTB As Global.System.Data.DataColumn
        
        Private columnCheckVal As Global.System.Data.DataColumn
        
        Private columnTotalUnits As Global.System.Data.DataColumn
        
        Private columnTotalUnitsBF As Global.System.Data.DataColumn
        
        Private columnUnitsCreated As Global.System.Data.DataColumn
        
        Private columnUnitsReInvest As Global.System.Data.DataColumn
        
        Private columnUnitsRedeem As Global.System.Data.DataColumn
        
        Private columnUnitsBonus As Global.System.Data.DataColumn
        
        Private columnDollarCreated As Global.System.Data.DataColumn
        
        Private columnDollarReinvest As Global.System.Data.DataColumn
        
        Private columnDollarRedeem As Global.System.Data.DataColumn
        
        Private columnDollarBonus As Global.System.Data.DataColumn
        
        Private columnGAV As Global.System.Data.DataColumn
        
        Private columnNAV As Global.System.Data.DataColumn
        
        Private columnEquityLoc As Global.System.Data.DataColumn
        
        Private columnEquityFXN As Global.System.Data.DataColumn
        
        Private columnBondLoc As Global.System.Data.DataColumn
        
        Private columnBondFXN As Global.System.Data.DataColumn
        
        Private columnTrusts As Global.System.Data.DataColumn
        
        Private columnRepo As Global.System.Data.DataColumn
        
        Private columnCash As Global.System.Data.DataColumn
        
        Private columnDevMV As Global.System.Data.DataColumn
        
        Private columnOthersMV As Global.System.Data.DataColumn
        
        Private columnCashFX As Global.System.Data.DataColumn
        
        Private columnTradeCreditor As Global.System.Data.DataColumn
        
        Private columnMngtDebtor As Global.System.Data.DataColumn
        
        Private columnTradeDebtor As Global.System.Data.DataColumn
        
        Private columnMngtCreditor As Global.System.Data.DataColumn
        
        Private columnDivAccrual As Global.System.Data.DataColumn
        
        Private columnDivTaxRec As Global.System.Data.DataColumn
        
        Private columnOthDebtor As Global.System.Data.DataColumn
        
        Private columnOthCreditor As Global.System.Data.DataColumn
        
        Private columnProTax As Global.System.Data.DataColumn
        
        Private columnProDefTax As Global.System.Data.DataColumn
        
        Private columnProDistri As Global.System.Data.DataColumn
        
        Private columnOthers As Global.System.Data.DataColumn
        
        Private columnSumCF As Global.System.Data.DataColumn
        
        Private columnMngFeeBF As Global.System.Data.DataColumn
        
        Private columnMngRebateBF As Global.System.Data.DataColumn
        
        Private columnTrusteeFeeBF As Global.System.Data.DataColumn
        
        Private columnAuditorFeeBF As Global.System.Data.DataColumn
        
        Private columnCustodianFeeBF As Global.System.Data.DataColumn
        
        Private columnBrokerageFeeBF As Global.System.Data.DataColumn
        
        Private columnMngFee As Global.System.Data.DataColumn
        
        Private columnMngRebate As Global.System.Data.DataColumn
        
        Private columnTrusteeFee As Global.System.Data.DataColumn
        
        Private columnAuditorFee As Global.System.Data.DataColumn
        
        Private columnCustodianFee As Global.System.Data.DataColumn
        
        Private columnBrokerageFee As Global.System.Data.DataColumn
        
        Private columnTaxAllowExp As Global.System.Data.DataColumn
        
        Private columnTaxGrossIncomeChrg As Global.System.Data.DataColumn
        
        Private columnTaxAggregrateGrossInc As Global.System.Data.DataColumn
        
        Private columnTaxInc As Global.System.Data.DataColumn
        
        Private columnTaxIncToday As Global.System.Data.DataColumn
        
        Private columnTaxDefToday As Global.System.Data.DataColumn
        
        Private columnFXDivDebtors As Global.System.Data.DataColumn
        
        Private columnFXDebtors As Global.System.Data.DataColumn
        
        Private columnFXCreditors As Global.System.Data.DataColumn
        
        Private columnTaxRate As Global.System.Data.DataColumn
        
        Private columnMngFeeRate As Global.System.Data.DataColumn
        
        Private columnTrusteeFeeRate As Global.System.Data.DataColumn
        
        Private columnAuditorFeeAmt As Global.System.Data.DataColumn
        
        Private columnCustodianFeeRate As Global.System.Data.DataColumn
        
        Private columnBrokerageFeeRate As Global.System.Data.DataColumn
        
        Private columnOtherFeeAmt As Global.System.Data.DataColumn
        
        Private columnMinTrusteeFeeAmt As Global.System.Data.DataColumn
        
        Private columnBenchmarkIndex As Global.System.Data.DataColumn
        
        Private columnBuySellDiff As Global.System.Data.DataColumn
        
        Private columnFeeCalcMethod As Global.System.Data.DataColumn
        
        Private columnTaxCalcMethod As Global.System.Data.DataColumn
        
        Private columnRebateMethod As Global.System.Data.DataColumn
        
        Private columnUnitCreationMethod As Global.System.Data.DataColumn
        
        Private columnUnitCreationSettLag As Global.System.Data.DataColumn
        
        Private columnUnitCancellationSettLag As Global.System.Data.DataColumn
        
        Private columnCloseFlag As Global.System.Data.DataColumn
        
        Private columnPubPriceRnding As Global.System.Data.DataColumn
        
        Private columnOvrMngFee As Global.System.Data.DataColumn
        
        Private columnOvrMngRebate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' columnTrusteeFee1 is a different DataColumn from columnTrusteeFee. The trailing 1 is the
        ''' only thing telling the two field names apart, so they must not be swapped when editing.
        ''' </summary>
        Private columnTrusteeFee1 As Global.System.Data.DataColumn
        
        Private columnCustodianFee1 As Global.System.Data.DataColumn
        
        Private columnOvrTaxIncToday As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' columnTaxDefToday1 is likewise separate from columnTaxDefToday, distinguished only by
        ''' the trailing 1 in its name.
        ''' </summary>
        Private columnTaxDefToday1 As Global.System.Data.DataColumn
        
        Private columnDistriStatus As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnOthCharges1 As Global.System.Data.DataColumn
        
        Private columnOthCharges2 As Global.System.Data.DataColumn
        
        Private columnLicensesFees As Global.System.Data.DataColumn
        
        Private columnGSTRevCharge As Global.System.Data.DataColumn
        
        Private columnOthCharges1Rate As Global.System.Data.DataColumn
        
        Private columnOthCharges2Rate As Global.System.Data.DataColumn
        
        Private columnLicenseFeeRate As Global.System.Data.DataColumn
        
        Private columnGSTFeeRate As Global.System.Data.DataColumn
        
        Private columnOvrAuditorFee As Global.System.Data.DataColumn
        
        Private columnOvrOthCharges1 As Global.System.Data.DataColumn
        
        Private columnOvrOthCharges2 As Global.System.Data.DataColumn
        
        Private columnOvrLicenseFee As Global.System.Data.DataColumn
        
        Private columnOvrGSTRevCharge As Global.System.Data.DataColumn
        
        Private columnOthCharges1BF As Global.System.Data.DataColumn
        
        Private columnOthCharges2BF As Global.System.Data.DataColumn
        
        Private columnLicensesFeesBF As Global.System.Data.DataColumn
        
        Private columnGSTRevChargeBF As Global.System.Data.DataColumn
        
        Private columnOvrBrokerageFee As Global.System.Data.DataColumn
        
        Private columnUPMultiClassType As Global.System.Data.DataColumn
        
        Private columnOthCharges3 As Global.System.Data.DataColumn
        
        Private columnAUMCharges1 As Global.System.Data.DataColumn
        
        Private columnAUMCharges2 As Global.System.Data.DataColumn
        
        Private columnOvrOthCharges3 As Global.System.Data.DataColumn
        
        Private columnOvrAUMCharges1 As Global.System.Data.DataColumn
        
        Private columnOvrAUMCharges2 As Global.System.Data.DataColumn
        
        Private columnGSTOthCharges3 As Global.System.Data.DataColumn
        
        Private columnGSTAUMCharges1 As Global.System.Data.DataColumn
        
        Private columnGSTAUMCharges2 As Global.System.Data.DataColumn
        
        Private columnGSTFlagOthCharges3 As Global.System.Data.DataColumn
        
        Private columnGSTFlagAUMCharges1 As Global.System.Data.DataColumn
        
        Private columnGSTFlagAUMCharges2 As Global.System.Data.DataColumn
        
        Private columnOthCharges3BF As Global.System.Data.DataColumn
        
        Private columnAUMCharges1BF As Global.System.Data.DataColumn
        
        Private columnAUMCharges2BF As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Public constructor for a standalone table. TableName is set first, then InitClass runs
        ''' between BeginInit and EndInit. This keeps the DataTable in its initialization mode for
        ''' the whole of InitClass and ends that mode afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' This literal is the table's name. Name-based lookups, such as Tables with a string
            ' key on a DataSet that holds the table, depend on it staying exactly as written.
            Me.TableName = "pBoAAAUPricingTrnSelectFundUPListByDate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing DataTable into a new typed table. It copies
        ''' no columns or rows and does not call InitClass. table.DataSet is dereferenced by the
        ''' comparisons below, so a source table that belongs to no DataSet makes them throw
        ''' NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table's value
            ' differs from its DataSet's. For example, a source with CaseSensitive False inside a
            ' DataSet with CaseSensitive True gets False assigned here. If both are True, nothing
            ' is assigned, and the new table keeps taking the setting from whatever DataSet it
            ' later joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString text, the culture name. Two CultureInfo
            ' objects for the same culture therefore count as equal, and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison against the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. InitVars runs only after MyBase.New has rebuilt the table
        ''' from info. InitClass is not called on this path, so the columns come from the serialized
        ''' state rather than being created afresh.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Like every column property here, this returns the private field directly with no lookup
        ''' by name. Passing the result to a DataRow indexer therefore avoids resolving the column
        ''' name on each access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ForeignFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignFlag
            End Get
        End Property
        
        ''' <summary>
        ''' These properties are read-only: callers get the DataColumn but cannot point the property
        ''' at another column. They can still change settings on the column object itself, and such
        ''' changes affect the table.
        ''' </summary>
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
        Public ReadOnly Property UTFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundCycle
            End Get
        End Property
        
        ''' <summary>
        ''' Returns columnqValDate exactly as stored. If that field was never assigned, the result
        ''' is Nothing, and any row access made with it fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qValDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqValDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FrequencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrequency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastValDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastValDate
            End Get
        End Property
        
        ''' <summary>
        ''' The returned DataColumn can also be used in DataRow methods such as IsNull or
        ''' SetNull-style calls that take a column object. This keeps such code tied to the field
        ''' rather than to the column's name string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BuyPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SellPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSellPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValPriceBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValPriceBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValPriceB4DistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValPriceB4Dist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecReturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BenchReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBenchReturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceChangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceChange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceChangeChkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceChangeChk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CshFXNGainBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCshFXNGainBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CshFXNGainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCshFXNGain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranPnLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranPnL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnrealisedGains
            End Get
        End Property
        
        ''' <summary>
        ''' Returns columnNAVBF, which is a different field from columnNAV. The two properties
        ''' differ only by the BF suffix.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAVBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAVBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ManJournalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManJournal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckZeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckZero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FaceValueBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaceValueBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FaceValueTranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaceValueTran
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecCostBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecCostBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecCostTranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecCostTran
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckZeroAllColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckZeroAll
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckTBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckTB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBFTBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBFTB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckVal
            End Get
        End Property
        
        ''' <summary>
        ''' Returns columnTotalUnits. TotalUnitsBFColumn, defined just below, returns a separate
        ''' field, so the two are never the same DataColumn object unless both fields are assigned
        ''' to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalUnitsBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalUnitsBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitsCreated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsReInvestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitsReInvest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsRedeemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitsRedeem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsBonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitsBonus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DollarCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDollarCreated
            End Get
        End Property
        
        ''' <summary>
        ''' This accessor follows the same unchecked pattern as the others: it returns
        ''' columnDollarReinvest without validation or caching beyond the field itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DollarReinvestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDollarReinvest
            End Get
        End Property
        
        ''' <summary>
        ''' Raised for changes to a row in this table; handlers receive the typed row and the
        ''' DataRowAction through pBoAAAUPricingTrnSelectFundUPListByDateRowChangeEventHandler. VB
        ''' keeps a hidden delegate field for it named
        ''' pBoAAAUPricingTrnSelectFundUPListByDateRowChangingEvent, the same kind of field the
        ''' first table's overrides test before RaiseEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAUPricingTrnSelectFundUPListByDateRowChanging As pBoAAAUPricingTrnSelectFundUPListByDateRowChangeEventHandler
        
        ''' <summary>
        ''' The Changed counterpart of the event above, sharing its handler type. Its hidden backing
        ''' field ends in RowChangedEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAUPricingTrnSelectFundUPListByDateRowChanged As pBoAAAUPricingTrnSelectFundUPListByDateRowChangeEventHandler
        
        ''' <summary>
        ''' Deleting event for this table, declared with the same handler type. Handlers attached
        ''' here can still read the row's current values, since it is named for the step before a
        ''' delete.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAUPricingTrnSelectFundUPListByDateRowDeleting As pBoAAAUPricingTrnSelectFundUPListByDateRowChangeEventHandler
        
        ''' <summary>
        ''' Deleted event for this table. Like the first table's RowDeleted handlers, handlers here
        ''' have to use DataRowVersion.Original to read a deleted row's values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAUPricingTrnSelectFundUPListByDateRowDeleted As pBoAAAUPricingTrnSelectFundUPListByDateRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
