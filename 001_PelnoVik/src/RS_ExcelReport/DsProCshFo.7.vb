' Defines the schema and table-level behavior of two typed tables in the DsProCshFo dataset. The
' first is a cash position transaction table; the second is a history table with the same columns
' plus HistoryDate. For the transaction table, InitClass builds 37 columns in a fixed order and
' applies key, null and length rules, the row factory overrides make every new row a
' FoCshPositionTrnRow, and the OnRow overrides forward the base DataTable events as typed events.
' GetTypedTableSchema supplies the XML schema type for the table and adds the dataset schema to
' the shared XmlSchemaSet only when no identical one is already there. The history table keeps one
' DataColumn field per column behind read-only properties, and has constructors for a fresh table,
' a copy of another table's settings, and deserialization.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_ExcelReport
Partial Public Class DsProCshFo
    Inherits DataSet
    
    Partial Public Class FoCshPositionTrnDataTable
        Inherits TypedTableBase(Of FoCshPositionTrnRow)
        
        ''' <summary>
        ''' Builds the columns first and applies the rules second, because the unique constraint and
        ''' the column settings refer to column objects that must already belong to this table.
        ''' Every column uses MappingType.Element, so in XML output each value is written as a child
        ''' element rather than as an attribute.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The Add order fixes each column's ordinal, so ItemArray, positional indexing and the
            ' element order in XML all follow this sequence; inserting a column here shifts the
            ' ordinal of every later one.
            Me.columnqCshTrnID = New DataColumn("qCshTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshTrnID)
            Me.columnSettleGroup = New DataColumn("SettleGroup", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleGroup)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            ' qTranMethod is a 16-bit Short, so only values from -32768 to 32767 fit; the other
            ' whole-number columns further down (RolloverFlag, Tenor, FoCshAccruedValuation) are
            ' Integer.
            Me.columnqTranMethod = New DataColumn("qTranMethod", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTranMethod)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            ' Rate and ExchgRateSF are Double, while amounts such as MaturityPrinciple, FaceValue,
            ' Cost and the proceeds are Decimal; arithmetic mixing the two produces a Double and
            ' loses Decimal's exact base-10 values.
            Me.columnRate = New DataColumn("Rate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnMaturityPrinciple = New DataColumn("MaturityPrinciple", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityPrinciple)
            Me.columnFaceValue = New DataColumn("FaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaceValue)
            Me.columnCost = New DataColumn("Cost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettCurrency)
            Me.columnLiquidityProceed = New DataColumn("LiquidityProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLiquidityProceed)
            Me.columnProceed = New DataColumn("Proceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProceed)
            ' TradeDate, ValueDate, PayDate and MaturityDate, like the two key-in dates further
            ' down, are full Date values; nothing here strips the time of day.
            Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnPayDate = New DataColumn("PayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDate)
            Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnqCshType = New DataColumn("qCshType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshType)
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnSourceBankAccNo = New DataColumn("SourceBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceBankAccNo)
            Me.columnExchgRateSF = New DataColumn("ExchgRateSF", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateSF)
            Me.columnCustodianCode = New DataColumn("CustodianCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianCode)
            Me.columnCustodianFee = New DataColumn("CustodianFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFee)
            Me.columnUploaded = New DataColumn("Uploaded", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploaded)
            Me.columnOmgeoFlag = New DataColumn("OmgeoFlag", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOmgeoFlag)
            Me.columnErrDesc = New DataColumn("ErrDesc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrDesc)
            Me.columnqOrderBreachID = New DataColumn("qOrderBreachID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqOrderBreachID)
            Me.columnRolloverFlag = New DataColumn("RolloverFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRolloverFlag)
            Me.columnTenor = New DataColumn("Tenor", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenor)
            Me.columnFIDealer = New DataColumn("FIDealer", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIDealer)
            Me.columnInterestRM = New DataColumn("InterestRM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterestRM)
            Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnFoCshAccruedValuation = New DataColumn("FoCshAccruedValuation", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoCshAccruedValuation)
            Me.columnDealerKeyInDate = New DataColumn("DealerKeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInDate)
            Me.columnDealerKeyInBy = New DataColumn("DealerKeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInBy)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True makes qCshTrnID the primary key, so Rows.Find can look rows up by it.
            ' Adding a second row with an existing ID, or a row with no ID, raises an exception
            ' instead of storing the row.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqCshTrnID}, true))
            ' All 37 columns are set to reject DBNull, and none gets a default value here. A row
            ' from NewFoCshPositionTrnRow therefore needs every field assigned before Rows.Add, or
            ' the add fails.
            Me.columnqCshTrnID.AllowDBNull = false
            Me.columnqCshTrnID.Unique = true
            ' MaxLength restricts only String columns and rejects rather than truncates: assigning
            ' a 20-character ID when the limit is 19 throws at the moment of assignment.
            Me.columnqCshTrnID.MaxLength = 19
            Me.columnSettleGroup.AllowDBNull = false
            Me.columnSettleGroup.MaxLength = 50
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnqTrnCode.AllowDBNull = false
            ' qTrnCode holds at most 2 characters, so a three-letter code is rejected when it is
            ' assigned.
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqTranMethod.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnRate.AllowDBNull = false
            Me.columnMaturityPrinciple.AllowDBNull = false
            Me.columnFaceValue.AllowDBNull = false
            Me.columnCost.AllowDBNull = false
            Me.columnSettCurrency.AllowDBNull = false
            ' SettCurrency and qCshType are limited to 3 characters each.
            Me.columnSettCurrency.MaxLength = 3
            Me.columnLiquidityProceed.AllowDBNull = false
            Me.columnProceed.AllowDBNull = false
            Me.columnTradeDate.AllowDBNull = false
            Me.columnValueDate.AllowDBNull = false
            Me.columnPayDate.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnqCshType.AllowDBNull = false
            Me.columnqCshType.MaxLength = 3
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnSourceBankAccNo.AllowDBNull = false
            Me.columnSourceBankAccNo.MaxLength = 50
            Me.columnExchgRateSF.AllowDBNull = false
            Me.columnCustodianCode.AllowDBNull = false
            Me.columnCustodianCode.MaxLength = 20
            Me.columnCustodianFee.AllowDBNull = false
            Me.columnUploaded.AllowDBNull = false
            Me.columnUploaded.MaxLength = 1
            Me.columnOmgeoFlag.AllowDBNull = false
            Me.columnOmgeoFlag.MaxLength = 2
            Me.columnErrDesc.AllowDBNull = false
            ' 2147483647 is Integer.MaxValue, which gives ErrDesc, and Remarks further down, no
            ' practical length limit while still rejecting DBNull.
            Me.columnErrDesc.MaxLength = 2147483647
            Me.columnqOrderBreachID.AllowDBNull = false
            Me.columnqOrderBreachID.MaxLength = 19
            Me.columnRolloverFlag.AllowDBNull = false
            Me.columnTenor.AllowDBNull = false
            Me.columnFIDealer.AllowDBNull = false
            Me.columnFIDealer.MaxLength = 50
            Me.columnInterestRM.AllowDBNull = false
            Me.columnRemarks.AllowDBNull = false
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnFoCshAccruedValuation.AllowDBNull = false
            Me.columnDealerKeyInDate.AllowDBNull = false
            Me.columnDealerKeyInBy.AllowDBNull = false
            Me.columnDealerKeyInBy.MaxLength = 20
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that follows this table's schema; the cast holds because NewRow
        ''' creates rows through NewRowFromBuilder below. The row is not in Rows until it is passed
        ''' to Rows.Add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFoCshPositionTrnRow() As FoCshPositionTrnRow
            Return CType(Me.NewRow,FoCshPositionTrnRow)
        End Function
        
        ''' <summary>
        ''' The base class calls this for every row it creates, including rows made while loading or
        ''' merging data. Because of that, the casts to FoCshPositionTrnRow in the event overrides
        ''' below cannot fail.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New FoCshPositionTrnRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type this table holds; it uses this when it allocates
        ''' typed row arrays.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(FoCshPositionTrnRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so the untyped RowChanged event and the base class's own
        ''' handling happen before the typed event is raised.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' FoCshPositionTrnRowChangedEvent is the delegate behind the typed event. Testing it
            ' for Nothing skips building the event arguments when no handler is attached.
            If (Not (Me.FoCshPositionTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent FoCshPositionTrnRowChanged(Me, New FoCshPositionTrnRowChangeEvent(CType(e.Row,FoCshPositionTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is accepted, so a handler that throws here prevents the change; the
        ''' base event is raised before the typed one, as in OnRowChanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FoCshPositionTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent FoCshPositionTrnRowChanging(Me, New FoCshPositionTrnRowChangeEvent(CType(e.Row,FoCshPositionTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after the row has been marked deleted. e.Row is the same object, but reading its
        ''' current values now throws DeletedRowInaccessibleException unless the original version is
        ''' asked for.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoCshPositionTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoCshPositionTrnRowDeleted(Me, New FoCshPositionTrnRowChangeEvent(CType(e.Row,FoCshPositionTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the deletion, so a handler that throws keeps the row from being deleted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoCshPositionTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoCshPositionTrnRowDeleting(Me, New FoCshPositionTrnRowChangeEvent(CType(e.Row,FoCshPositionTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row from the table entirely instead of marking it Deleted, so
        ''' it leaves no Deleted row behind for a data adapter's update to act on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFoCshPositionTrnRow(ByVal row As FoCshPositionTrnRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type that stands for this table when XML serialization asks a
        ''' schema provider for it. The returned complex type wraps optional inline schema content
        ''' plus a diffgram. As a side effect, it makes sure the schema of the whole DsProCshFo
        ''' dataset is present in xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A new dataset instance is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProCshFo = New DsProCshFo()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace with
            ' lax validation, which is where an inline schema can appear.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace;
            ' MaxOccurs is left unset, so it keeps its default of one.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The two attributes carry fixed values, the dataset's namespace and the table type
            ' name, so a reader of the schema can tell which typed table this type describes.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FoCshPositionTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is added to xs only when xs holds no schema with the same target
            ' namespace whose written bytes match it. As a result, repeated calls do not add an
            ' identical copy.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Both schemas are written into memory streams so they can be compared byte for
                ' byte; s1 holds the dataset schema once, and s2 is refilled for each candidate.
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' SetLength(0) empties s2 before each candidate, so bytes from the
                        ' previous schema never take part in the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only candidates with the same written length are compared byte by byte;
                        ' for example, a 4096-byte candidate is skipped at once when the dataset
                        ' schema writes 4100 bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are rewound and read in step; the loop stops at the
                            ' first unequal pair of bytes or when s1 runs out.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the type is returned
                            ' without adding dsSchema; the Finally block still closes both
                            ' streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closing happens on every path out of the Try, including the early Return and
                    ' any exception thrown by Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema under that target namespace or none of them matched,
            ' so the dataset schema is registered before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FoCshPositionTrnHstDataTable
        Inherits TypedTableBase(Of FoCshPositionTrnHstRow)
        
        ''' <summary>
        ''' HistoryDate appears only in the history table; the other fields match, one for one, the
        ''' columns of FoCshPositionTrnDataTable.
        ''' </summary>
        Private columnHistoryDate As DataColumn
        
        Private columnqCshTrnID As DataColumn
        
        Private columnSettleGroup As DataColumn
        
        Private columnqStockCode As DataColumn
        
        Private columnqTrnCode As DataColumn
        
        Private columnqTranMethod As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnRate As DataColumn
        
        Private columnMaturityPrinciple As DataColumn
        
        Private columnFaceValue As DataColumn
        
        Private columnCost As DataColumn
        
        Private columnSettCurrency As DataColumn
        
        Private columnLiquidityProceed As DataColumn
        
        Private columnProceed As DataColumn
        
        Private columnTradeDate As DataColumn
        
        Private columnValueDate As DataColumn
        
        Private columnPayDate As DataColumn
        
        Private columnMaturityDate As DataColumn
        
        Private columnqCshType As DataColumn
        
        Private columnqCPCode As DataColumn
        
        Private columnSourceBankAccNo As DataColumn
        
        Private columnExchgRateSF As DataColumn
        
        Private columnCustodianCode As DataColumn
        
        Private columnCustodianFee As DataColumn
        
        Private columnUploaded As DataColumn
        
        Private columnOmgeoFlag As DataColumn
        
        Private columnErrDesc As DataColumn
        
        Private columnqOrderBreachID As DataColumn
        
        Private columnRolloverFlag As DataColumn
        
        Private columnTenor As DataColumn
        
        Private columnFIDealer As DataColumn
        
        Private columnInterestRM As DataColumn
        
        Private columnRemarks As DataColumn
        
        Private columnFoCshAccruedValuation As DataColumn
        
        Private columnDealerKeyInDate As DataColumn
        
        Private columnDealerKeyInBy As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        ''' <summary>
        ''' Creates an empty table named FoCshPositionTrnHst. InitClass runs between BeginInit and
        ''' EndInit, so the columns and rules are set up while the table is in its initializing
        ''' state, and EndInit closes that state before the constructor returns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoCshPositionTrnHst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table. CaseSensitive, Locale and Namespace are
        ''' copied only when they differ from the owning dataset's values, so matching values keep
        ''' following the dataset. table must belong to a DataSet, because table.DataSet is read
        ''' without a check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString culture names, so two CultureInfo objects for
            ' the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, with no comparison against the
            ' dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when the table is deserialized: the base constructor rebuilds the table from info,
        ''' and InitVars then runs against that restored table, not InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns the DataColumn held in its field, so callers can use the
        ''' column in indexers, sorting or expressions without repeating its name as a string. A
        ''' property returns Nothing until its field has been assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As DataColumn
            Get
                Return Me.columnHistoryDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCshTrnIDColumn() As DataColumn
            Get
                Return Me.columnqCshTrnID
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
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RateColumn() As DataColumn
            Get
                Return Me.columnRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityPrincipleColumn() As DataColumn
            Get
                Return Me.columnMaturityPrinciple
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FaceValueColumn() As DataColumn
            Get
                Return Me.columnFaceValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostColumn() As DataColumn
            Get
                Return Me.columnCost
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
        Public ReadOnly Property LiquidityProceedColumn() As DataColumn
            Get
                Return Me.columnLiquidityProceed
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProceedColumn() As DataColumn
            Get
                Return Me.columnProceed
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
        Public ReadOnly Property qCshTypeColumn() As DataColumn
            Get
                Return Me.columnqCshType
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
        Public ReadOnly Property SourceBankAccNoColumn() As DataColumn
            Get
                Return Me.columnSourceBankAccNo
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
        Public ReadOnly Property CustodianCodeColumn() As DataColumn
            Get
                Return Me.columnCustodianCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianFeeColumn() As DataColumn
            Get
                Return Me.columnCustodianFee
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
        Public ReadOnly Property OmgeoFlagColumn() As DataColumn
            Get
                Return Me.columnOmgeoFlag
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
        Public ReadOnly Property qOrderBreachIDColumn() As DataColumn
            Get
                Return Me.columnqOrderBreachID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RolloverFlagColumn() As DataColumn
            Get
                Return Me.columnRolloverFlag
            End Get
        End Property
        
        ''' <summary>
        ''' Like every other column here, Tenor is exposed only as a read-only column reference; the
        ''' values of individual rows are read and written through the row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TenorColumn() As DataColumn
            Get
                Return Me.columnTenor
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
