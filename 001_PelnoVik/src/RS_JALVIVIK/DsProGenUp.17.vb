' Defines two strongly typed DataTable classes nested in the DsProGenUp DataSet, each tied to its
' own typed row class. The pBoAAAUPricingTrnGetMCRSum table builds fifteen typed columns with a
' primary key on qFundCode plus qValDate. Rows it creates come from NewRowFromBuilder, so they are
' the typed class, and it re-raises the four DataTable row notifications as typed events after the
' base handlers run. Its shared GetTypedTableSchema describes the table for XML serialization and
' adds the DataSet schema to the caller's schema set unless a byte-identical copy is already
' there. The pLorvoVexPositionTrnSelectUnsettleTrnByFundCode table keeps its columns in private
' DataColumn fields behind read-only properties and sets its TableName before building columns
' inside a BeginInit/EndInit pair.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits System.Data.DataSet
    
    Partial Public Class pBoAAAUPricingTrnGetMCRSumDataTable
        Inherits System.Data.TypedTableBase(Of pBoAAAUPricingTrnGetMCRSumRow)
        
        ''' <summary>
        ''' OnRowChanging raises this after the base RowChanging event, passing the row cast to
        ''' pBoAAAUPricingTrnGetMCRSumRow and its DataRowAction. An exception thrown by a handler
        ''' propagates out of the edit, so the proposed change is not applied.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAUPricingTrnGetMCRSumRowChanging As pBoAAAUPricingTrnGetMCRSumRowChangeEventHandler
        
        ''' <summary>
        ''' OnRowChanged raises this once a change to a row has been applied. Handlers see the new
        ''' current values, and the action tells them whether the row was added, changed, committed
        ''' or rolled back.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAUPricingTrnGetMCRSumRowChanged As pBoAAAUPricingTrnGetMCRSumRowChangeEventHandler
        
        ''' <summary>
        ''' OnRowDeleting raises this before the row is marked deleted, so handlers can still read
        ''' the row's current column values here.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAUPricingTrnGetMCRSumRowDeleting As pBoAAAUPricingTrnGetMCRSumRowChangeEventHandler
        
        ''' <summary>
        ''' OnRowDeleted raises this after deletion. A row that existed before the last
        ''' AcceptChanges is now in the Deleted state, and reading its values needs
        ''' DataRowVersion.Original, because current values throw DeletedRowInaccessibleException.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAUPricingTrnGetMCRSumRowDeleted As pBoAAAUPricingTrnGetMCRSumRowChangeEventHandler
        
        ''' <summary>
        ''' Builds the schema in a fixed order: all fifteen columns first, then the key constraint
        ''' that refers to them, then per-column rules. The Add order sets each column's ordinal, so
        ''' ItemArray index 0 is qFundCode and index 14 is RoundingAdj. Reordering these lines
        ''' shifts every positional access and the element order in XML output.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Passing Nothing as the expression makes this a plain stored column rather than a
            ' computed one. MappingType.Element writes it as a child element in XML rather than as
            ' an attribute.
            Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqValDate = New System.Data.DataColumn("qValDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqValDate)
            Me.columnqCurrencyCode = New System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            ' ExchgRate, MCR, NAVBF, Gains, ClassCapFXAdj and NAVBFFXGains are Double, while
            ' FeeToday, CapitalToday, ClassGains, ClassDistribution, NAV and RoundingAdj are
            ' Decimal. Mixing the two in arithmetic needs an explicit conversion, and Double
            ' values can carry binary rounding that Decimal values do not.
            Me.columnExchgRate = New System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRate)
            Me.columnMCR = New System.Data.DataColumn("MCR", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCR)
            Me.columnNAVBF = New System.Data.DataColumn("NAVBF", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVBF)
            Me.columnGains = New System.Data.DataColumn("Gains", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGains)
            Me.columnClassCapFXAdj = New System.Data.DataColumn("ClassCapFXAdj", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassCapFXAdj)
            Me.columnFeeToday = New System.Data.DataColumn("FeeToday", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeeToday)
            Me.columnCapitalToday = New System.Data.DataColumn("CapitalToday", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapitalToday)
            Me.columnClassGains = New System.Data.DataColumn("ClassGains", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassGains)
            Me.columnClassDistribution = New System.Data.DataColumn("ClassDistribution", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassDistribution)
            Me.columnNAV = New System.Data.DataColumn("NAV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAV)
            Me.columnNAVBFFXGains = New System.Data.DataColumn("NAVBFFXGains", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVBFFXGains)
            Me.columnRoundingAdj = New System.Data.DataColumn("RoundingAdj", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundingAdj)
            ' The final True makes this constraint the table's primary key on qFundCode plus
            ' qValDate, so Rows.Find(New Object() {fund, date}) works. A second row with the same
            ' fund code and valuation date throws ConstraintException when it is added. It must
            ' come after both columns are in Columns, since a constraint can only name columns of
            ' its own table.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqFundCode, Me.columnqValDate}, true))
            ' A row whose qFundCode is DBNull is rejected with NoNullAllowedException when it is
            ' added to the table.
            Me.columnqFundCode.AllowDBNull = false
            ' MaxLength counts characters. An 18-character fund code is accepted, but assigning a
            ' 19-character one throws ArgumentException instead of truncating.
            Me.columnqFundCode.MaxLength = 18
            Me.columnqValDate.AllowDBNull = false
            Me.columnqCurrencyCode.AllowDBNull = false
            ' Limits the currency code to three characters. For example, "USD" fits, while a
            ' four-character value is refused when it is set.
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnExchgRate.AllowDBNull = false
            Me.columnMCR.AllowDBNull = false
            ' NAVBF, Gains, ClassCapFXAdj, FeeToday, CapitalToday and NAVBFFXGains are read-only.
            ' Once a row belongs to the table, assigning any of them throws ReadOnlyException.
            ' None of them sets AllowDBNull to false, so readers must allow for DBNull.
            Me.columnNAVBF.ReadOnly = true
            Me.columnGains.ReadOnly = true
            Me.columnClassCapFXAdj.ReadOnly = true
            Me.columnFeeToday.ReadOnly = true
            Me.columnCapitalToday.ReadOnly = true
            ' ClassGains, ClassDistribution, NAV and RoundingAdj stay writable but may not be
            ' DBNull, so a new row needs a value in each before it is added.
            Me.columnClassGains.AllowDBNull = false
            Me.columnClassDistribution.AllowDBNull = false
            Me.columnNAV.AllowDBNull = false
            Me.columnNAVBFFXGains.ReadOnly = true
            Me.columnRoundingAdj.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpBoAAAUPricingTrnGetMCRSumRow() As pBoAAAUPricingTrnGetMCRSumRow
            Return CType(Me.NewRow,pBoAAAUPricingTrnGetMCRSumRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New pBoAAAUPricingTrnGetMCRSumRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(pBoAAAUPricingTrnGetMCRSumRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so untyped RowChanged handlers see the change before the
            ' typed event is raised. The cast relies on every row in this table being a
            ' pBoAAAUPricingTrnGetMCRSumRow.
            MyBase.OnRowChanged(e)
            RaiseEvent pBoAAAUPricingTrnGetMCRSumRowChanged(Me, New pBoAAAUPricingTrnGetMCRSumRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnGetMCRSumRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Same ordering as OnRowChanged: base RowChanging handlers run first, then the typed
            ' event with the identical row and action.
            MyBase.OnRowChanging(e)
            RaiseEvent pBoAAAUPricingTrnGetMCRSumRowChanging(Me, New pBoAAAUPricingTrnGetMCRSumRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnGetMCRSumRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base call runs first, then the typed Deleted event is raised for the same row.
            MyBase.OnRowDeleted(e)
            RaiseEvent pBoAAAUPricingTrnGetMCRSumRowDeleted(Me, New pBoAAAUPricingTrnGetMCRSumRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnGetMCRSumRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base call runs first, then the typed Deleting event is raised while the row is
            ' still undeleted.
            MyBase.OnRowDeleting(e)
            RaiseEvent pBoAAAUPricingTrnGetMCRSumRowDeleting(Me, New pBoAAAUPricingTrnGetMCRSumRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnGetMCRSumRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepBoAAAUPricingTrnGetMCRSumRow(ByVal row As pBoAAAUPricingTrnGetMCRSumRow)
            ' Rows.Remove takes the row out of the collection immediately instead of marking it
            ' Deleted. No pending delete is left for a later update to send, unlike calling
            ' row.Delete. A row that is not in this table makes Remove throw.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            ' A fresh DsProGenUp is built only to read its Namespace and its serializable schema.
            ' Nothing from it is kept after the call.
            Dim ds As DsProGenUp = New DsProGenUp
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            ' The first wildcard allows zero or more elements from the XML Schema namespace, which
            ' is where an inline schema can precede the data. Decimal.MaxValue is how XmlSchemaAny
            ' expresses an unbounded MaxOccurs.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            ' The second wildcard requires at least one element in the DataSet diffgram namespace,
            ' which carries the row data. Lax processing validates it only where a matching schema
            ' is known.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' Fixed attributes record the DataSet namespace and the table class name, so any
            ' instance of this type must carry exactly these values.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pBoAAAUPricingTrnGetMCRSumDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' GetSchemaSerializable is a protected member of the DataSet, and this nested class
            ' can call it on ds. The result covers the whole DsProGenUp schema, not just this
            ' table.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs has nothing for this target namespace, control skips straight to xs.Add.
            ' Otherwise each schema already registered there is checked for a byte-for-byte match
            ' before anything is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' Serialize the DataSet schema once into s1. Each candidate is written into
                    ' s2, and s2.SetLength(0) empties it first so bytes from an earlier candidate
                    ' cannot remain.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The length check cheaply skips candidates that cannot be equal. For
                        ' example, if s1 holds 1200 bytes and a candidate writes 1180, it is
                        ' passed over without reading either stream.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test, and the loop stops at the
                            ' first mismatch or at the end of s1. If equal-length streams first
                            ' differ at byte index 40, s1.Position ends at 41, not 1200, so the
                            ' candidate is rejected.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already registered. The type is returned without adding a
                            ' duplicate to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closes both memory streams on every exit, including the early Return inside
                    ' the loop and any exception from writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or when no registered schema matched byte for
            ' byte. In the second case, xs ends up with more than one schema under the same target
            ' namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeDataTable
        Inherits System.Data.TypedTableBase(Of pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRow)
        
        ''' <summary>
        ''' These private fields back the read-only ...Column properties below, which return them
        ''' unchanged. Every column object is owned by this table instance.
        ''' </summary>
        Private columnSCMM As System.Data.DataColumn
        
        Private columnExRate As System.Data.DataColumn
        
        Private columnqEventTrxID As System.Data.DataColumn
        
        Private columnqTrnCode As System.Data.DataColumn
        
        Private columnqProductType As System.Data.DataColumn
        
        Private columnRemarks As System.Data.DataColumn
        
        Private columnSettleID As System.Data.DataColumn
        
        Private columnSettleGroup As System.Data.DataColumn
        
        Private columnqVoucherID As System.Data.DataColumn
        
        Private columnMasterBuyID As System.Data.DataColumn
        
        Private columnqTranMethod As System.Data.DataColumn
        
        Private columnqFundCode As System.Data.DataColumn
        
        Private columnqCDSAcc As System.Data.DataColumn
        
        Private columnTradeDate As System.Data.DataColumn
        
        Private columnValueDate As System.Data.DataColumn
        
        Private columnPayDate As System.Data.DataColumn
        
        Private columnMaturityDate As System.Data.DataColumn
        
        Private columnAccDate As System.Data.DataColumn
        
        Private columnRevDate As System.Data.DataColumn
        
        Private columnqAssetAccType As System.Data.DataColumn
        
        Private columnqCPCode As System.Data.DataColumn
        
        Private columnTranPrice As System.Data.DataColumn
        
        Private columnfTranRefPrice As System.Data.DataColumn
        
        Private columnWSPrice As System.Data.DataColumn
        
        Private columnWSYTM As System.Data.DataColumn
        
        Private columnWSProfit As System.Data.DataColumn
        
        Private columnWSSettledValue As System.Data.DataColumn
        
        Private columnSettCurrency As System.Data.DataColumn
        
        Private columnqBankAccNo As System.Data.DataColumn
        
        Private columnPaymentEntity As System.Data.DataColumn
        
        Private columnqStockCode As System.Data.DataColumn
        
        Private columnContractNote As System.Data.DataColumn
        
        Private columnExchgRateSF As System.Data.DataColumn
        
        Private columnTranYTM As System.Data.DataColumn
        
        Private columnUnitFaceValue As System.Data.DataColumn
        
        Private columnCummFV As System.Data.DataColumn
        
        Private columnCostSC As System.Data.DataColumn
        
        Private columnCostFC As System.Data.DataColumn
        
        Private columnCummCost As System.Data.DataColumn
        
        Private columnSCGrossProceed As System.Data.DataColumn
        
        Private columnTranSCControl As System.Data.DataColumn
        
        Private columnAccSCControl As System.Data.DataColumn
        
        Private columnSCNetProceed As System.Data.DataColumn
        
        Private columnAccSCNetProceed As System.Data.DataColumn
        
        Private columnTranProceed As System.Data.DataColumn
        
        Private columnAccProceed As System.Data.DataColumn
        
        Private columnTranBuyCapital As System.Data.DataColumn
        
        Private columnAccCapital As System.Data.DataColumn
        
        Private columnTranIncome As System.Data.DataColumn
        
        Private columnAccTI As System.Data.DataColumn
        
        Private columnTranGains As System.Data.DataColumn
        
        Private columnAccGain As System.Data.DataColumn
        
        Private columnTranAmortAccre As System.Data.DataColumn
        
        Private columnAccAmortAccre As System.Data.DataColumn
        
        Private columnTranPreAcq As System.Data.DataColumn
        
        Private columnAccPreAcq As System.Data.DataColumn
        
        Private columnTranExpenses As System.Data.DataColumn
        
        Private columnAccExpenses As System.Data.DataColumn
        
        Private columnTranFXGnL As System.Data.DataColumn
        
        Private columnAccFXGnL As System.Data.DataColumn
        
        Private columnMarriedDeal As System.Data.DataColumn
        
        Private columnBrokerageFee As System.Data.DataColumn
        
        Private columnClearingFee As System.Data.DataColumn
        
        Private columnStampDuty As System.Data.DataColumn
        
        Private columnOtherFee As System.Data.DataColumn
        
        Private columnVAT As System.Data.DataColumn
        
        Private columnVATF As System.Data.DataColumn
        
        Private columnSalesTax As System.Data.DataColumn
        
        Private columnTransactionLevy As System.Data.DataColumn
        
        Private columnGSTRevCharge As System.Data.DataColumn
        
        Private columnCustodianFeeCC As System.Data.DataColumn
        
        Private columnCustodianFeeFC As System.Data.DataColumn
        
        Private columnCustodianCode As System.Data.DataColumn
        
        Private columnCustDebitGL As System.Data.DataColumn
        
        Private columnCustCreditGL As System.Data.DataColumn
        
        Private columnCustSettleID As System.Data.DataColumn
        
        Private columnCustCurrency As System.Data.DataColumn
        
        Private columnSettFlag As System.Data.DataColumn
        
        Private columnReversalFlag As System.Data.DataColumn
        
        Private columnTrialBalanceRef As System.Data.DataColumn
        
        Private columnqMasterID As System.Data.DataColumn
        
        Private columnqEvtDeclareID As System.Data.DataColumn
        
        Private columnPurchaseDate As System.Data.DataColumn
        
        Private columnCapProcDate As System.Data.DataColumn
        
        Private columnProcessDate As System.Data.DataColumn
        
        Private columnCrossTrade As System.Data.DataColumn
        
        Private columnContraTrade As System.Data.DataColumn
        
        Private columnLCD As System.Data.DataColumn
        
        Private columnNCD As System.Data.DataColumn
        
        Private columnParcelID As System.Data.DataColumn
        
        Private columnCshRollOverFlag As System.Data.DataColumn
        
        Private columnShortSellStatus As System.Data.DataColumn
        
        Private columnqInvType As System.Data.DataColumn
        
        Private columnBCC As System.Data.DataColumn
        
        Private columnDealerKeyInDate As System.Data.DataColumn
        
        Private columnDealerKeyInBy As System.Data.DataColumn
        
        Private columnKeyInDate As System.Data.DataColumn
        
        Private columnKeyInBy As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The table name is set before the columns are built. BeginInit and EndInit bracket
            ' InitClass, so the DataTable defers completing its initialization until all columns
            ' and constraints are in place.
            MyBase.New
            Me.TableName = "pLorvoVexPositionTrnSelectUnsettleTrnByFundCode"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New
            ' Copies only table-level settings from the given table, not its columns or rows.
            ' table.DataSet is dereferenced three times, so the table passed in must belong to a
            ' DataSet.
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet's values. Where they match, this table keeps following whatever DataSet it
            ' later joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names. For example, a table set to fr-FR
            ' inside an en-US DataSet gives this table fr-FR, while an en-US table leaves Locale
            ' untouched.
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
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' This is the deserialization path. The base constructor restores the table from info,
            ' and InitVars is then called so the column fields can refer to the restored columns;
            ' InitClass is not called here.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each ...Column property returns the DataColumn object itself, not a row value. Indexing
        ''' a row with it, as in row(table.SCMMColumn), skips the lookup by column name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SCMMColumn() As System.Data.DataColumn
            Get
                Return Me.columnSCMM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExRateColumn() As System.Data.DataColumn
            Get
                Return Me.columnExRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTrxIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnqEventTrxID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As System.Data.DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnSettleID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleGroupColumn() As System.Data.DataColumn
            Get
                Return Me.columnSettleGroup
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qVoucherIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnqVoucherID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MasterBuyIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnMasterBuyID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTranMethodColumn() As System.Data.DataColumn
            Get
                Return Me.columnqTranMethod
            End Get
        End Property
        
        ''' <summary>
        ''' qFundCode also appears in the pricing table, but the two are separate DataColumn
        ''' objects. A column belongs to a single table, so this one cannot index rows of the other
        ''' table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCDSAccColumn() As System.Data.DataColumn
            Get
                Return Me.columnqCDSAcc
            End Get
        End Property
        
        ''' <summary>
        ''' TradeDate, ValueDate, PayDate, MaturityDate, AccDate and RevDate are separate columns
        ''' reached through their own properties. Code that sorts or filters by one date must name
        ''' that specific column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As System.Data.DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueDateColumn() As System.Data.DataColumn
            Get
                Return Me.columnValueDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PayDateColumn() As System.Data.DataColumn
            Get
                Return Me.columnPayDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As System.Data.DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccDateColumn() As System.Data.DataColumn
            Get
                Return Me.columnAccDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RevDateColumn() As System.Data.DataColumn
            Get
                Return Me.columnRevDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetAccTypeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqAssetAccType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranPriceColumn() As System.Data.DataColumn
            Get
                Return Me.columnTranPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fTranRefPriceColumn() As System.Data.DataColumn
            Get
                Return Me.columnfTranRefPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WSPriceColumn() As System.Data.DataColumn
            Get
                Return Me.columnWSPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WSYTMColumn() As System.Data.DataColumn
            Get
                Return Me.columnWSYTM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WSProfitColumn() As System.Data.DataColumn
            Get
                Return Me.columnWSProfit
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WSSettledValueColumn() As System.Data.DataColumn
            Get
                Return Me.columnWSSettledValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettCurrencyColumn() As System.Data.DataColumn
            Get
                Return Me.columnSettCurrency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As System.Data.DataColumn
            Get
                Return Me.columnqBankAccNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentEntityColumn() As System.Data.DataColumn
            Get
                Return Me.columnPaymentEntity
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContractNoteColumn() As System.Data.DataColumn
            Get
                Return Me.columnContractNote
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateSFColumn() As System.Data.DataColumn
            Get
                Return Me.columnExchgRateSF
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranYTMColumn() As System.Data.DataColumn
            Get
                Return Me.columnTranYTM
            End Get
        End Property
        
        ''' <summary>
        ''' UnitFaceValueColumn is the last of these accessors; each one returns its field as it
        ''' stands.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As System.Data.DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        ''' <summary>
        ''' Subscribers receive a
        ''' pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRowChangeEventHandler callback with this
        ''' table as sender. The Changing, Changed, Deleting and Deleted events are four separate
        ''' events, so each needs its own handler.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRowChanging As pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRowChanged As pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRowDeleting As pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRowDeleted As pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
