' Option Strict Off allows implicit narrowing conversions and late binding throughout the file,
' and Option Explicit On still requires every variable to be declared. The code continues a typed
' DataSet class with two nested tables. The first table makes its rows through NewRowFromBuilder,
' so the base DataTable only ever produces the typed row class. Its OnRow* overrides call the base
' class first and then raise typed events, and GetTypedTableSchema publishes an XML schema, adding
' the DataSet's schema to the caller's set at most once. The second table,
' BoAAAUPricingTrnDataTable, holds one DataColumn field per column, read-only properties that
' return those fields, and constructors that set up the table before InitClass or InitVars run.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pBoAAAUPricingTrnSelectByCompanyByStateDataTable
            Inherits Global.System.Data.TypedTableBase(Of pBoAAAUPricingTrnSelectByCompanyByStateRow)
            
            ''' <summary>
            ''' Returns a new detached row whose columns hold their defaults. The row is not in Rows
            ''' until it is added, for example with Rows.Add. The DebuggerNonUserCode attribute on
            ''' this and every other member makes the debugger step over it under Just My Code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpBoAAAUPricingTrnSelectByCompanyByStateRow() As pBoAAAUPricingTrnSelectByCompanyByStateRow
                ' NewRow builds the row through the NewRowFromBuilder override below, so this cast
                ' to the typed row always succeeds.
                Return CType(Me.NewRow,pBoAAAUPricingTrnSelectByCompanyByStateRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this each time it creates a row for this table, including
            ''' through NewRow and when loading data, so rows it builds are always the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The builder supplies the link between the row and its owning table. Rows can
                ' only be created this way, not on their own.
                Return New pBoAAAUPricingTrnSelectByCompanyByStateRow(builder)
            End Function
            
            ''' <summary>
            ''' The base class uses this type when it needs typed arrays of rows, for example for
            ''' the array that Select returns. It must stay consistent with NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Any change to the row class must be made both here and in NewRowFromBuilder,
                ' otherwise typed arrays and the created rows disagree.
                Return GetType(pBoAAAUPricingTrnSelectByCompanyByStateRow)
            End Function
            
            ''' <summary>
            ''' Runs after a row change has been committed. The base call comes first, so handlers
            ''' of the plain RowChanged event see the change before handlers of the typed event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Skipping this call would stop the untyped RowChanged event from firing for
                ' anyone listening on the base table.
                MyBase.OnRowChanged(e)
                ' The ...Event field is the delegate that Visual Basic keeps behind the typed
                ' event. Checking it for Nothing avoids building the event arguments when no
                ' handler is attached.
                If (Not (Me.pBoAAAUPricingTrnSelectByCompanyByStateRowChangedEvent) Is Nothing) Then
                    ' The cast of e.Row is safe because every row this table creates is the typed
                    ' class. e.Action is passed through unchanged, so handlers can tell Add,
                    ' Change, Commit or Rollback apart.
                    RaiseEvent pBoAAAUPricingTrnSelectByCompanyByStateRowChanged(Me, New pBoAAAUPricingTrnSelectByCompanyByStateRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnSelectByCompanyByStateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the change is applied. Typed handlers get the same row and proposed
            ''' action as the base RowChanging event, after the untyped handlers have run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base event fires first here too, keeping the order the same as in the other
                ' three overrides.
                MyBase.OnRowChanging(e)
                If (Not (Me.pBoAAAUPricingTrnSelectByCompanyByStateRowChangingEvent) Is Nothing) Then
                    RaiseEvent pBoAAAUPricingTrnSelectByCompanyByStateRowChanging(Me, New pBoAAAUPricingTrnSelectByCompanyByStateRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnSelectByCompanyByStateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a row has been marked Deleted. By then, handlers must read values through
            ''' DataRowVersion.Original, because reading the current version of a deleted row
            ''' throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The untyped RowDeleted handlers run before the typed RowDeleted event below.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pBoAAAUPricingTrnSelectByCompanyByStateRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pBoAAAUPricingTrnSelectByCompanyByStateRowDeleted(Me, New pBoAAAUPricingTrnSelectByCompanyByStateRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnSelectByCompanyByStateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the row is marked Deleted, so handlers can still read its current
            ''' values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call first raises RowDeleting for untyped listeners. The typed event
                ' follows only if a handler is attached.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pBoAAAUPricingTrnSelectByCompanyByStateRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pBoAAAUPricingTrnSelectByCompanyByStateRowDeleting(Me, New pBoAAAUPricingTrnSelectByCompanyByStateRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnSelectByCompanyByStateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row at once rather than marking it Deleted, as row.Delete
            ''' would. A removed row leaves no deleted row behind for a later database update to act
            ''' on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepBoAAAUPricingTrnSelectByCompanyByStateRow(ByVal row As pBoAAAUPricingTrnSelectByCompanyByStateRow)
                ' Removal goes through the row collection, so the base table's delete events still
                ' fire and reach the typed events above.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type used when this table is serialized on its own. It
            ''' describes a sequence of any XSD elements followed by one diffgram element, plus two
            ''' fixed attributes naming the DataSet namespace and this table type. As a side effect,
            ''' it makes sure the DataSet's own schema is in the caller's schema set, adding it only
            ''' when no byte-identical copy is already registered under the same target namespace.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' type is the result, sequence becomes its content, and ds is a throwaway DataSet
                ' instance read only for its namespace and its schema.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
                Dim ds As DsProGenUp = New DsProGenUp
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
                ' The first wildcard takes elements from the W3C XML Schema namespace, so an
                ' inline schema can come before the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs 0 with MaxOccurs at Decimal.MaxValue makes the first wildcard optional
                ' and unbounded. Lax processing validates an element only when a matching
                ' declaration is known and skips it otherwise.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
                ' The second wildcard takes elements from the diffgram namespace, which carries
                ' the row data together with its row states.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 and the default MaxOccurs of 1 require exactly one diffgram element
                ' after any schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                ' The namespace attribute is fixed to the DataSet's namespace, so a reader can
                ' match the serialized table to its DataSet.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                ' The fixed type name must stay equal to the nested class name, because readers
                ' match on this string.
                attribute2.FixedValue = "pBoAAAUPricingTrnSelectByCompanyByStateDataTable"
                type.Attributes.Add(attribute2)
                ' The sequence is attached only after both wildcards have been added, which keeps
                ' the schema element before the diffgram element.
                type.Particle = sequence
                ' The DataSet schema is needed both for the duplicate check and for the add below.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when the set already holds a schema with the same target namespace is there
                ' a possible duplicate to look for.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the DataSet schema as written, and s2 is reused for each candidate
                    ' schema in turn.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once, before the loop, and then compared
                        ' against each candidate in turn.
                        dsSchema.Write(s1)
                        ' xs.Schemas returns every schema registered under that target namespace,
                        ' so there may be more than one candidate.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 clears the previous candidate's bytes, so a shorter
                            ' schema is not compared against leftover data.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot be byte-identical, so the byte
                            ' scan is skipped for them.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound after writing, because the write left
                                ' each positioned at its end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each test reads one byte from s1 and then one from s2, so both
                                ' streams advance together. For example, with two 4-byte streams
                                ' that differ at the second byte, the loop exits with s1 at
                                ' position 2, which is short of 4.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 having reached its end is taken as a match. The function then
                                ' returns without adding, so the same schema is not added to the
                                ' set twice.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema in the set has that namespace or none of the candidates
                ' matched byte for byte. The DataSet schema is then added so the type's namespace
                ' attribute can be resolved.
                xs.Add(dsSchema)
                ' The same complex type is returned whether or not the schema was added.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoAAAUPricingTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAAUPricingTrnRow)
            
            ''' <summary>
            ''' Each private column field holds the DataColumn object for one table column, and the
            ''' matching ...Column property returns it. In the code shown they are only read, never
            ''' assigned, so each one stays Nothing until something sets it.
            ''' </summary>
            Private columnqValDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnLastValDate As Global.System.Data.DataColumn
            
            Private columnFrequency As Global.System.Data.DataColumn
            
            Private columnBuyPrice As Global.System.Data.DataColumn
            
            Private columnSellPrice As Global.System.Data.DataColumn
            
            Private columnValPrice As Global.System.Data.DataColumn
            
            Private columnValPriceBF As Global.System.Data.DataColumn
            
            Private columnValPriceB4Dist As Global.System.Data.DataColumn
            
            Private columnGrossPerfFeePrice As Global.System.Data.DataColumn
            
            Private columnHWM As Global.System.Data.DataColumn
            
            Private columnHWMDate As Global.System.Data.DataColumn
            
            Private columnSecReturn As Global.System.Data.DataColumn
            
            Private columnBenchReturn As Global.System.Data.DataColumn
            
            Private columnPriceChange As Global.System.Data.DataColumn
            
            Private columnPriceChangeChk As Global.System.Data.DataColumn
            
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
            
            Private columnGAVx As Global.System.Data.DataColumn
            
            Private columnNAV As Global.System.Data.DataColumn
            
            Private columnNAVx As Global.System.Data.DataColumn
            
            Private columnNAVAdj As Global.System.Data.DataColumn
            
            Private columnEquityLoc As Global.System.Data.DataColumn
            
            Private columnEquityFXN As Global.System.Data.DataColumn
            
            Private columnBondLoc As Global.System.Data.DataColumn
            
            Private columnBondFXN As Global.System.Data.DataColumn
            
            Private columnTrusts As Global.System.Data.DataColumn
            
            Private columnRepo As Global.System.Data.DataColumn
            
            Private columnDevMV As Global.System.Data.DataColumn
            
            Private columnOthersMV As Global.System.Data.DataColumn
            
            Private columnCash As Global.System.Data.DataColumn
            
            Private columnCashFX As Global.System.Data.DataColumn
            
            Private columnTradeDebtor As Global.System.Data.DataColumn
            
            Private columnTradeCreditor As Global.System.Data.DataColumn
            
            Private columnMngtDebtor As Global.System.Data.DataColumn
            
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
            
            ''' <summary>
            ''' The fields from here to the end of the list follow the same pattern: one DataColumn
            ''' reference per column and no other state.
            ''' </summary>
            Private columnMngFeeBF As Global.System.Data.DataColumn
            
            Private columnMngRebateBF As Global.System.Data.DataColumn
            
            Private columnTrusteeFeeBF As Global.System.Data.DataColumn
            
            Private columnAUMCharges1BF As Global.System.Data.DataColumn
            
            Private columnAUMCharges2BF As Global.System.Data.DataColumn
            
            Private columnAuditorFeeBF As Global.System.Data.DataColumn
            
            Private columnCustodianFeeBF As Global.System.Data.DataColumn
            
            Private columnBrokerageFeeBF As Global.System.Data.DataColumn
            
            Private columnOthCharges1BF As Global.System.Data.DataColumn
            
            Private columnOthCharges2BF As Global.System.Data.DataColumn
            
            Private columnOthCharges3BF As Global.System.Data.DataColumn
            
            Private columnLicensesFeesBF As Global.System.Data.DataColumn
            
            Private columnPerfFeeBF As Global.System.Data.DataColumn
            
            Private columnGSTRevChargeBF As Global.System.Data.DataColumn
            
            Private columnMngFee As Global.System.Data.DataColumn
            
            Private columnMngRebate As Global.System.Data.DataColumn
            
            Private columnOneDayMngRebate As Global.System.Data.DataColumn
            
            Private columnDistribution As Global.System.Data.DataColumn
            
            Private columnTrusteeFee As Global.System.Data.DataColumn
            
            Private columnAuditorFee As Global.System.Data.DataColumn
            
            Private columnCustodianFee As Global.System.Data.DataColumn
            
            Private columnOneDayCustodianFee As Global.System.Data.DataColumn
            
            Private columnBrokerageFee As Global.System.Data.DataColumn
            
            Private columnOneDayBrokerageFee As Global.System.Data.DataColumn
            
            Private columnOthCharges1 As Global.System.Data.DataColumn
            
            Private columnOthCharges2 As Global.System.Data.DataColumn
            
            Private columnOthCharges3 As Global.System.Data.DataColumn
            
            Private columnLicensesFees As Global.System.Data.DataColumn
            
            Private columnPerfFee As Global.System.Data.DataColumn
            
            Private columnPerfFeeC As Global.System.Data.DataColumn
            
            Private columnAUMCharges1 As Global.System.Data.DataColumn
            
            Private columnAUMCharges2 As Global.System.Data.DataColumn
            
            Private columnGSTRevCharge As Global.System.Data.DataColumn
            
            Private columnGSTMngFee As Global.System.Data.DataColumn
            
            Private columnGSTTrusteeFee As Global.System.Data.DataColumn
            
            Private columnGSTAuditorFee As Global.System.Data.DataColumn
            
            Private columnGSTCustodianFee As Global.System.Data.DataColumn
            
            Private columnGSTBrokerageFee As Global.System.Data.DataColumn
            
            Private columnGSTOthCharges1 As Global.System.Data.DataColumn
            
            Private columnGSTOthCharges2 As Global.System.Data.DataColumn
            
            Private columnGSTOthCharges3 As Global.System.Data.DataColumn
            
            Private columnGSTLicensesFees As Global.System.Data.DataColumn
            
            Private columnGSTPerfFee As Global.System.Data.DataColumn
            
            Private columnGSTPerfFeeC As Global.System.Data.DataColumn
            
            Private columnGSTAUMCharges1 As Global.System.Data.DataColumn
            
            Private columnGSTAUMCharges2 As Global.System.Data.DataColumn
            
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
            
            Private columnCustodianFeeAmt As Global.System.Data.DataColumn
            
            Private columnBrokerageFeeRate As Global.System.Data.DataColumn
            
            Private columnOthCharges1Rate As Global.System.Data.DataColumn
            
            Private columnOthCharges2Rate As Global.System.Data.DataColumn
            
            Private columnOthCharges3Rate As Global.System.Data.DataColumn
            
            Private columnLicenseFeeRate As Global.System.Data.DataColumn
            
            Private columnPerfFeeRate As Global.System.Data.DataColumn
            
            Private columnHurdleRate As Global.System.Data.DataColumn
            
            Private columnAUMCharges1Rate As Global.System.Data.DataColumn
            
            Private columnAUMCharges2Rate As Global.System.Data.DataColumn
            
            Private columnGSTFeeRate As Global.System.Data.DataColumn
            
            Private columnOtherFeeAmt As Global.System.Data.DataColumn
            
            Private columnMinTrusteeFeeAmt As Global.System.Data.DataColumn
            
            Private columnBenchmarkIndex As Global.System.Data.DataColumn
            
            Private columnBuySellDiff As Global.System.Data.DataColumn
            
            Private columnFeeCalcMethod As Global.System.Data.DataColumn
            
            Private columnTaxCalcMethod As Global.System.Data.DataColumn
            
            Private columnRebateMethod As Global.System.Data.DataColumn
            
            Private columnUnitCreationMethod As Global.System.Data.DataColumn
            
            Private columnPerfFeeCalcMethod As Global.System.Data.DataColumn
            
            Private columnUnitCreationSettLag As Global.System.Data.DataColumn
            
            Private columnUnitCancellationSettLag As Global.System.Data.DataColumn
            
            Private columnCloseFlag As Global.System.Data.DataColumn
            
            Private columnPubPriceRnding As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' These fields are plain column references like the rest. Nothing in this class links
            ''' one column to another.
            ''' </summary>
            Private columnOvrMngFee As Global.System.Data.DataColumn
            
            Private columnOvrMngRebate As Global.System.Data.DataColumn
            
            Private columnOvrTrusteeFee As Global.System.Data.DataColumn
            
            Private columnOvrCustodianFee As Global.System.Data.DataColumn
            
            Private columnOvrTaxIncToday As Global.System.Data.DataColumn
            
            Private columnOvrTaxDefToday As Global.System.Data.DataColumn
            
            Private columnOvrDistribution As Global.System.Data.DataColumn
            
            Private columnOvrAuditorFee As Global.System.Data.DataColumn
            
            Private columnOvrOthCharges1 As Global.System.Data.DataColumn
            
            Private columnOvrOthCharges2 As Global.System.Data.DataColumn
            
            Private columnOvrOthCharges3 As Global.System.Data.DataColumn
            
            Private columnOvrLicenseFee As Global.System.Data.DataColumn
            
            Private columnOvrGSTRevCharge As Global.System.Data.DataColumn
            
            Private columnOvrBrokerageFee As Global.System.Data.DataColumn
            
            Private columnOvrPerfFee As Global.System.Data.DataColumn
            
            Private columnOvrPerfFeeC As Global.System.Data.DataColumn
            
            Private columnOvrBuyPrice As Global.System.Data.DataColumn
            
            Private columnOvrMCR As Global.System.Data.DataColumn
            
            Private columnOvrAUMCharges1 As Global.System.Data.DataColumn
            
            Private columnOvrAUMCharges2 As Global.System.Data.DataColumn
            
            Private columnGSTFlagMngFee As Global.System.Data.DataColumn
            
            Private columnGSTFlagTrusteeFee As Global.System.Data.DataColumn
            
            Private columnGSTFlagCustodianFee As Global.System.Data.DataColumn
            
            Private columnGSTFlagAuditorFee As Global.System.Data.DataColumn
            
            Private columnGSTFlagOthCharges1 As Global.System.Data.DataColumn
            
            Private columnGSTFlagOthCharges2 As Global.System.Data.DataColumn
            
            Private columnGSTFlagOthCharges3 As Global.System.Data.DataColumn
            
            Private columnGSTFlagLicenseFee As Global.System.Data.DataColumn
            
            Private columnGSTFlagBrokerageFee As Global.System.Data.DataColumn
            
            Private columnGSTFlagPerfFee As Global.System.Data.DataColumn
            
            Private columnGSTFlagPerfFeeC As Global.System.Data.DataColumn
            
            Private columnGSTFlagAUMCharges1 As Global.System.Data.DataColumn
            
            Private columnGSTFlagAUMCharges2 As Global.System.Data.DataColumn
            
            Private columnDistriStatus As Global.System.Data.DataColumn
            
            Private columnExtFlag As Global.System.Data.DataColumn
            
            Private columnCalcFlag As Global.System.Data.DataColumn
            
            Private columnRefFundCode As Global.System.Data.DataColumn
            
            Private columnqCurrencyCode As Global.System.Data.DataColumn
            
            Private columnUnitRatio As Global.System.Data.DataColumn
            
            Private columnExchgRate As Global.System.Data.DataColumn
            
            Private columnUPMethod As Global.System.Data.DataColumn
            
            Private columnLastCalculation As Global.System.Data.DataColumn
            
            Private columnRemarks As Global.System.Data.DataColumn
            
            Private columnPublishPriceRoundOption As Global.System.Data.DataColumn
            
            Private columnBCC As Global.System.Data.DataColumn
            
            Private columnOvrHWM As Global.System.Data.DataColumn
            
            Private columnOvrHWMDate As Global.System.Data.DataColumn
            
            Private columnCrCnFXGainInClass As Global.System.Data.DataColumn
            
            Private columnEqualCreditAmt As Global.System.Data.DataColumn
            
            Private columnEqualCreditUnit As Global.System.Data.DataColumn
            
            Private columnContRedeemAmt As Global.System.Data.DataColumn
            
            Private columnContRedeemUnit As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' This is the last column field. All of the fields are private, so outside code
            ''' reaches the columns through the read-only properties or through Columns by name.
            ''' </summary>
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Sets up a new empty table. TableName is assigned first, then InitClass runs between
            ''' BeginInit and EndInit, so setup that the table defers during initialization is
            ''' applied together at EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' This name identifies the table inside its DataSet and becomes the element name
                ' when it is written as XML. Any code that looks the table up by name depends on
                ' it.
                Me.TableName = "BoAAAUPricingTrn"
                ' BeginInit and EndInit must stay paired around InitClass. Without EndInit, the
                ' deferred initialization would never be completed.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing untyped table without copying its
            ''' columns or rows. The table passed in must belong to a DataSet, because table.DataSet
            ''' is read without a check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity is copied only when the source table overrides its DataSet's
                ' setting. A value the source table merely inherits is therefore not fixed on this
                ' table, which keeps inheriting from whatever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string names, so two CultureInfo objects for
                ' the same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' The namespace follows the same rule: it is copied only when it differs from the
                ' DataSet's namespace.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, with no comparison against the
                ' DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The deserialization constructor. The base constructor restores the table from the
            ''' SerializationInfo, and only after that does InitVars run, so it sees the restored
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' InitClass is not called here, unlike in the public constructor, so no new
                ' columns are created on top of the restored ones.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the DataColumn object itself, not a row value. It can be passed to row
            ''' indexers, to row.IsNull, or to other APIs that take a column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qValDateColumn() As Global.System.Data.DataColumn
                Get
                    ' The property just returns the stored field, so it gives Nothing until the
                    ' field has been assigned.
                    Return Me.columnqValDate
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
            Public ReadOnly Property LastValDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastValDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FrequencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFrequency
                End Get
            End Property
            
            ''' <summary>
            ''' Writing row(table.BuyPriceColumn) instead of row("BuyPrice") lets the compiler check
            ''' the column name. A misspelled property fails to build, while a misspelled string
            ''' fails only at run time.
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
            Public ReadOnly Property GrossPerfFeePriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGrossPerfFeePrice
                End Get
            End Property
            
            ''' <summary>
            ''' Reading a column through its property costs one field read. Looking it up with
            ''' Columns("HWM") searches by name on every call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HWMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHWM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HWMDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHWMDate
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
            
            ''' <summary>
            ''' To test a row for DBNull in this column, pass the returned column to row.IsNull
            ''' rather than reading the value, since reading a DBNull value through a typed accessor
            ''' can throw.
            ''' </summary>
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NAVBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNAVBF
                End Get
            End Property
            
            ''' <summary>
            ''' There is no setter. If the table's column is replaced, the field and this property
            ''' keep pointing to the old DataColumn until the field is reassigned.
            ''' </summary>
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
                    ' Like every accessor above, this one returns the cached field without
                    ' checking that the column still belongs to this table.
                    Return Me.columnFaceValueTran
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
