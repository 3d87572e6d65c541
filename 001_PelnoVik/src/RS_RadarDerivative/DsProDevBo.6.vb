' Holds part of the typed dataset DsProDevBo: the table sp_GetKOData with its schema, row factory,
' typed change events and XML schema provider, and the table spGenDerEvent with its column fields,
' constructors and column accessor properties. A table gets its columns in one of two ways.
' InitClass creates every DataColumn with its type, length and null rules. InitVars, used when the
' columns already exist, looks each one up by name. Both fill the private column fields that the
' accessor properties and row code read. Row creation goes through NewRowFromBuilder, so the rows
' are the typed row class that the event overrides cast to. Option Strict Off allows implicit
' narrowing and late binding throughout, so type mismatches show up at run time rather than at
' compile time.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_RadarDerivative
    
    Partial Public Class DsProDevBo
        Inherits DataSet
        
        Partial Public Class sp_GetKODataDataTable
            Inherits TypedTableBase(Of sp_GetKODataRow)
            
            ''' <summary>
            ''' DataTable.Clone and Copy call CreateInstance to make the empty table they fill.
            ''' Returning this class instead of a plain DataTable keeps clones and copies typed, so
            ''' their rows and column properties still work.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_GetKODataDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each column field to a column that is already in the Columns collection,
            ''' looking it up by name; it creates nothing. It is for tables whose columns were
            ''' restored rather than built, such as after deserialization. If a name is not found,
            ''' the collection returns Nothing, and that field and its accessor become Nothing
            ''' without any error being raised.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' These string keys must match the names given to the columns in InitClass
                ' exactly. A renamed column that is updated in only one of the two methods leaves
                ' its field Nothing.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnPayDate = MyBase.Columns("PayDate")
                Me.columnPurcDate = MyBase.Columns("PurcDate")
                Me.columnAccInt = MyBase.Columns("AccInt")
                Me.columnProceed = MyBase.Columns("Proceed")
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnAgentCode = MyBase.Columns("AgentCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnCost = MyBase.Columns("Cost")
                Me.columnFundAddress = MyBase.Columns("FundAddress")
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnISINCode = MyBase.Columns("ISINCode")
                Me.columnManagerName = MyBase.Columns("ManagerName")
                Me.columnBankCharges = MyBase.Columns("BankCharges")
                Me.columnqBranchCode = MyBase.Columns("qBranchCode")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The third argument, Nothing, means the column has no expression, so its values
                ' are stored rather than computed. MappingType.Element writes each value as a
                ' child element when the table is serialized to XML.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                ' TradeDate, PayDate and PurcDate are typed as DateTime, so assigning a string
                ' that cannot be converted to a date fails at assignment rather than later.
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(Global.System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnPayDate = New DataColumn("PayDate", GetType(Global.System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnPurcDate = New DataColumn("PurcDate", GetType(Global.System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurcDate)
                ' The money-like columns AccInt, Proceed, Cost and BankCharges use Decimal, which
                ' holds base-10 fractions exactly. For example, 0.1 + 0.2 gives exactly 0.3.
                Me.columnAccInt = New DataColumn("AccInt", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccInt)
                Me.columnProceed = New DataColumn("Proceed", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProceed)
                Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnAgentCode = New DataColumn("AgentCode", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentCode)
                Me.columnFundName = New DataColumn("FundName", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnCost = New DataColumn("Cost", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCost)
                Me.columnFundAddress = New DataColumn("FundAddress", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundAddress)
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnISINCode = New DataColumn("ISINCode", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISINCode)
                Me.columnManagerName = New DataColumn("ManagerName", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnManagerName)
                Me.columnBankCharges = New DataColumn("BankCharges", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankCharges)
                Me.columnqBranchCode = New DataColumn("qBranchCode", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBranchCode)
                ' From here on, the rules are applied to columns that already exist. A column with
                ' AllowDBNull false makes adding a row that leaves it null throw
                ' NoNullAllowedException. The columns without this setting accept DBNull.
                Me.columnqFundCode.AllowDBNull = false
                ' Assigning a string longer than MaxLength raises an ArgumentException. A
                ' 15-character fund code is accepted, and a 16-character one is rejected.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqTrnCode.AllowDBNull = false
                ' qTrnCode takes at most 2 characters, so a value such as "AB" fits and "ABC" is
                ' refused.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnTradeDate.AllowDBNull = false
                Me.columnPayDate.AllowDBNull = false
                ' PurcDate, AccInt and Cost are read-only. Once a row belongs to the table,
                ' assigning to these columns throws ReadOnlyException, so their values have to be
                ' present when the row is loaded. None of the three is marked non-null, so they
                ' may also stay DBNull.
                Me.columnPurcDate.ReadOnly = true
                Me.columnAccInt.ReadOnly = true
                Me.columnProceed.AllowDBNull = false
                Me.columnSettCurrency.AllowDBNull = false
                ' SettCurrency is both required and limited to 3 characters. An empty string
                ' passes both checks, because it is not DBNull and its length is within the limit.
                Me.columnSettCurrency.MaxLength = 3
                Me.columnAgentCode.AllowDBNull = false
                Me.columnAgentCode.MaxLength = 50
                Me.columnFundName.AllowDBNull = false
                Me.columnFundName.MaxLength = 350
                Me.columnCost.ReadOnly = true
                ' FundAddress has a length limit but no null rule. Unlike FundName, it may be
                ' DBNull.
                Me.columnFundAddress.MaxLength = 350
                Me.columnqEventTrxID.AllowDBNull = false
                ' qEventTrxID must be present and no longer than 19 characters.
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnISINCode.MaxLength = 50
                Me.columnManagerName.MaxLength = 50
                ' BankCharges is required, while the other Decimal columns AccInt and Cost may be
                ' null. Code that sums the Decimal columns has to handle DBNull for those two
                ' only.
                Me.columnBankCharges.AllowDBNull = false
                Me.columnqBranchCode.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Creates a detached row with this table's schema. NewRow goes through
            ''' NewRowFromBuilder below, so the cast always finds a sp_GetKODataRow. The row is not
            ''' part of Rows until it is added, and the required columns must be set before that add
            ''' or it throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function Newsp_GetKODataRow() As sp_GetKODataRow
                Return CType(Me.NewRow,sp_GetKODataRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this hook for every row it creates, whether through NewRow or while
            ''' loading data. Because it always returns sp_GetKODataRow, the casts in
            ''' Newsp_GetKODataRow and in the event overrides cannot fail.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GetKODataRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the row class to the base table, which uses it when it needs a correctly
            ''' typed array of rows, for example for the result of Select.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_GetKODataRow)
            End Function
            
            ''' <summary>
            ''' The base call comes first, so handlers of the plain RowChanged event run before the
            ''' typed one. The backing delegate field is checked so that the typed event arguments
            ''' are only created when someone has subscribed. The Action passed on tells handlers
            ''' whether the row was added, changed, committed or rolled back.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GetKODataRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GetKODataRowChanged(Me, New sp_GetKODataRowChangeEvent(CType(e.Row,sp_GetKODataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a proposed change is applied, so typed handlers see the row while the
            ''' change is still pending. As with the untyped RowChanging event, an exception thrown
            ''' by a handler propagates to the code that made the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetKODataRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetKODataRowChanging(Me, New sp_GetKODataRowChangeEvent(CType(e.Row,sp_GetKODataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time this runs, the row's state is Deleted. Reading its current values throws
            ''' DeletedRowInaccessibleException, so handlers must read DataRowVersion.Original
            ''' instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetKODataRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetKODataRowDeleted(Me, New sp_GetKODataRowChangeEvent(CType(e.Row,sp_GetKODataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the row is marked deleted, so handlers can still read its current
            ''' values here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetKODataRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetKODataRowDeleting(Me, New sp_GetKODataRowChangeEvent(CType(e.Row,sp_GetKODataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection instead of marking it Deleted.
            ''' Because nothing remains to show a pending deletion, the removal is not recorded as a
            ''' change. Use the row's Delete method when the deletion has to be recorded.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub Removesp_GetKODataRow(ByVal row As sp_GetKODataRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by XmlSchemaProviderAttribute, so XmlSerializer calls it to describe this
            ''' table's XML. It builds a complex type whose content is any number of elements from
            ''' the XML Schema namespace, meaning the inline schema, followed by exactly one
            ''' diffgram element. The type also carries fixed namespace and tableTypeName
            ''' attributes. The dataset's own schema is then placed in the given set unless an
            ''' equivalent copy is already present. It returns the complex type in every case.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A whole DsProDevBo is built only to read its Namespace and its serializable
                ' schema, so every call pays the cost of constructing the full dataset.
                Dim ds As DsProDevBo = New DsProDevBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' With Lax processing, content is validated only when a schema for its namespace
                ' is available; otherwise it is accepted as is.
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs is 1 and MaxOccurs keeps its default of 1, so exactly one diffgram
                ' element is expected. The inline-schema element above allows anything from 0 to
                ' unbounded.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A FixedValue means a serialized table must carry exactly the dataset's namespace
                ' in this attribute.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This pins the attribute to the class name, so the XML records which typed table
                ' it came from.
                attribute2.FixedValue = "sp_GetKODataDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' GetSchemaSerializable returns the dataset's schema, which is compared below and,
                ' if no equivalent copy is found, added to the set.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Only schemas already registered under the same target namespace are compared. If
                ' the namespace is absent, the code skips straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The dataset schema is written once into s1 and reused as the reference
                        ' for every candidate.
                        dsSchema.Write(s1)
                        ' A set can hold several schemas under one target namespace, so each one
                        ' is serialized and compared in turn.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' SetLength(0) empties s2 before each candidate is written, so the
                            ' length check does not see leftover bytes from the previous
                            ' candidate.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates whose serialized length differs are skipped without a
                            ' byte comparison. Both streams are rewound because writing left them
                            ' positioned at their ends.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads a byte from each stream for as long as they are equal and
                                ' s1 has bytes left. For example, with 3-byte streams A B C and A
                                ' X C, the second pair differs, the loop stops with s1.Position at
                                ' 2, and the check below fails.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 was read to its end, the candidate counts as already
                                ' present. The method returns without adding a second copy of the
                                ' schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop and exceptions from writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema with the target namespace was registered, or when none of
                ' the candidates matched.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spGenDerEventDataTable
            Inherits TypedTableBase(Of spGenDerEventRow)
            
            ''' <summary>
            ''' Each field below holds one DataColumn of spGenDerEvent. They are filled by InitClass
            ''' in the parameterless constructor or by InitVars in the deserialization constructor,
            ''' and they stay Nothing until one of those runs. The matching Column properties return
            ''' whatever the field holds, so they return Nothing before then.
            ''' </summary>
            Private columnSelectRow As DataColumn
            
            Private columnStatusDesc As DataColumn
            
            Private columnActualStatusDesc As DataColumn
            
            Private columnStatusFlag As DataColumn
            
            Private columnActualStatusFlag As DataColumn
            
            Private columnGrpType As DataColumn
            
            Private columnqMasterID As DataColumn
            
            Private columnqEventID As DataColumn
            
            Private columnPeriodNo As DataColumn
            
            Private columnStartDate As DataColumn
            
            Private columnEndDate As DataColumn
            
            Private columnInitialStartDate As DataColumn
            
            Private columnSettlementDate As DataColumn
            
            Private columnTradingDays As DataColumn
            
            Private columnPurchaseDate As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnCostSC As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnLCD As DataColumn
            
            Private columnNCD As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnAccruedInterestSC As DataColumn
            
            Private columnPurchaseYTM As DataColumn
            
            ''' <summary>
            ''' Like the other fields, this one is read only through its accessor property. Its
            ''' column's type and rules come from initialization, not from the declaration.
            ''' </summary>
            Private columniMultiEvtFlag As DataColumn
            
            Private columnqAgentCode As DataColumn
            
            Private columnStockName As DataColumn
            
            Private columnStockCurrency As DataColumn
            
            Private columnStockDescription As DataColumn
            
            Private columnqCountryID As DataColumn
            
            Private columnqDerType As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnqIssuerCode As DataColumn
            
            Private columnGuaranteedEndDate As DataColumn
            
            Private columnfIntRate As DataColumn
            
            Private columnfPriceMultiple As DataColumn
            
            Private columnDerDescription As DataColumn
            
            Private columnvaOptType_PutCall As DataColumn
            
            Private columnqUnderlyingCode As DataColumn
            
            Private columnUnderlyingName As DataColumn
            
            Private columniContractMultiple As DataColumn
            
            Private columnGearingRatio As DataColumn
            
            Private columnUnderlyingCurrency As DataColumn
            
            Private columniContractRndOption As DataColumn
            
            Private columniContractRndDecimal As DataColumn
            
            Private columnExRateSCUC As DataColumn
            
            Private columnKOObservation As DataColumn
            
            Private columnKIObservation As DataColumn
            
            Private columnU_PriceDate As DataColumn
            
            Private columnU_Price As DataColumn
            
            Private columnFundName As DataColumn
            
            Private columnParcelID As DataColumn
            
            Private columnDaysToMaturity As DataColumn
            
            Private columnDaysToNCD As DataColumn
            
            Private columnStrikePrice As DataColumn
            
            Private columnKOPrice As DataColumn
            
            Private columnKIPrice As DataColumn
            
            Private columnSpotPrice As DataColumn
            
            Private columnMasterPeriodNo As DataColumn
            
            Private columnAccuDecu_LNBD As DataColumn
            
            Private columnAccuDecu_NBD As DataColumn
            
            Private columnAccuDecu_GBD As DataColumn
            
            Private columnUL_Unit As DataColumn
            
            Private columnUL_UnitRnd As DataColumn
            
            Private columnUL_MTMGL As DataColumn
            
            Private columnLstObsDate As DataColumn
            
            Private columnUnderlyingOthCode As DataColumn
            
            Private columnAgentName As DataColumn
            
            Private columnqCompanyID As DataColumn
            
            Private columnEarliestKODate As DataColumn
            
            Private columnEarliestKOPeriodNo As DataColumn
            
            Private columnSumAccuDecu_LNBD As DataColumn
            
            Private columnSumAccuDecu_NBD As DataColumn
            
            Private columnSumAccDecu_GBD As DataColumn
            
            Private columnEarliestKOPrice As DataColumn
            
            Private columnEarliestPeriodKOPrice As DataColumn
            
            Private columnTotalBD As DataColumn
            
            Private columnNoOfUnitToDate As DataColumn
            
            Private columnCostToDate As DataColumn
            
            Private columnFixingUnit As DataColumn
            
            Private columnFixingCost As DataColumn
            
            Private columnKnockOut As DataColumn
            
            Private columnKnockOutStatus As DataColumn
            
            Private columnKnockInStatus As DataColumn
            
            Private columnRowNum As DataColumn
            
            Private columnPerc_ToKO As DataColumn
            
            Private columnPerc_ToKI As DataColumn
            
            Private columnPerc_ToStrike As DataColumn
            
            Private columnPerc_Perf As DataColumn
            
            Private columnMasterRow As DataColumn
            
            Private columnKIFractionalUnit As DataColumn
            
            Private columnKIResidualCash As DataColumn
            
            Private columnKIFractionalPrice As DataColumn
            
            Private columnCheckKIData As DataColumn
            
            Private columnMaxKOPeriodNO As DataColumn
            
            ''' <summary>
            ''' MaxKODate is the last column field. Adding a column means adding a field here,
            ''' creating the column in InitClass, rebinding it in InitVars and exposing it through a
            ''' property like those below.
            ''' </summary>
            Private columnMaxKODate As DataColumn
            
            ''' <summary>
            ''' The four typed row events. In VB, each event declaration also creates a hidden
            ''' delegate field, named like spGenDerEventRowChangingEvent, which stays Nothing until
            ''' a handler is attached.
            ''' </summary>
            Public Event spGenDerEventRowChanging As spGenDerEventRowChangeEventHandler
            
            Public Event spGenDerEventRowChanged As spGenDerEventRowChangeEventHandler
            
            Public Event spGenDerEventRowDeleting As spGenDerEventRowChangeEventHandler
            
            Public Event spGenDerEventRowDeleted As spGenDerEventRowChangeEventHandler
            
            ''' <summary>
            ''' Builds an empty spGenDerEvent table. TableName is set before the columns are
            ''' created, so the schema and its XML use that name. BeginInit and EndInit bracket
            ''' InitClass so that the column setup runs as one initialization phase and is completed
            ''' by EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spGenDerEvent"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies the table-level settings of an existing table without creating any columns or
            ''' calling InitVars, so the column fields stay Nothing here. CaseSensitive, Locale and
            ''' Namespace are copied only when the source table differs from its own dataset.
            ''' Otherwise this table keeps inheriting those settings from the dataset it joins. The
            ''' source must belong to a DataSet, because table.DataSet is dereferenced directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Cultures are compared by their names. For example, "en-GB" against "en-US"
                ' differs, so the table's own Locale is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, because a table does not
                ' inherit them from its dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the columns and rows from the serialized data.
            ''' InitVars then only points the fields at those restored columns. Calling InitClass
            ''' here instead would try to add columns whose names already exist.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns the cached DataColumn, which can be used to index a
            ''' row, as in row(table.SelectRowColumn), or to look up column metadata. The property
            ''' returns the same instance on every call.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SelectRowColumn() As DataColumn
                Get
                    Return Me.columnSelectRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property StatusDescColumn() As DataColumn
                Get
                    Return Me.columnStatusDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ActualStatusDescColumn() As DataColumn
                Get
                    Return Me.columnActualStatusDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property StatusFlagColumn() As DataColumn
                Get
                    Return Me.columnStatusFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ActualStatusFlagColumn() As DataColumn
                Get
                    Return Me.columnActualStatusFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property GrpTypeColumn() As DataColumn
                Get
                    Return Me.columnGrpType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qEventIDColumn() As DataColumn
                Get
                    ' The accessors only read their fields. Any null, length or read-only rules
                    ' for these columns come from how the columns were initialized, not from these
                    ' properties.
                    Return Me.columnqEventID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PeriodNoColumn() As DataColumn
                Get
                    Return Me.columnPeriodNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property StartDateColumn() As DataColumn
                Get
                    Return Me.columnStartDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property EndDateColumn() As DataColumn
                Get
                    Return Me.columnEndDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property InitialStartDateColumn() As DataColumn
                Get
                    Return Me.columnInitialStartDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SettlementDateColumn() As DataColumn
                Get
                    Return Me.columnSettlementDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property TradingDaysColumn() As DataColumn
                Get
                    Return Me.columnTradingDays
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As DataColumn
                Get
                    ' The date-related accessors, such as StartDate, EndDate, SettlementDate and
                    ' PurchaseDate, work the same way as the others. Nothing here converts or
                    ' checks the value types.
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    ' MaturityDate, like all the columns in this table, is reached through the
                    ' field cached at initialization rather than through a name lookup on each
                    ' call.
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AccruedInterestSCColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterestSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As DataColumn
                Get
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property StockDescriptionColumn() As DataColumn
                Get
                    Return Me.columnStockDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qDerTypeColumn() As DataColumn
                Get
                    Return Me.columnqDerType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    ' qCPCode is the last accessor in this sequence. Like the rest, it returns
                    ' Nothing if the table was built by the Friend constructor and its columns
                    ' were never bound.
                    Return Me.columnqCPCode
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
