' Defines two strongly typed tables inside the DsProCshFo DataSet, and every column in both is
' read-only. The first table has twenty-four columns. The second has a single string column named
' Column1. Each table creates its columns in InitClass. Rows are always created through NewRow,
' which calls back into NewRowFromBuilder so the row arrives as the typed row class. In the first
' table, base row events are re-raised as typed events after the base handler runs.
' GetTypedTableSchema supplies the XML schema for serialization and adds the DataSet schema to the
' caller's set only when no byte-identical copy is already there.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_RadarDerivative
    
    Partial Public Class DsProCshFo
        Inherits DataSet
        
        Partial Public Class sp_GetPlacementandProposeDealDataTable
            Inherits TypedTableBase(Of sp_GetPlacementandProposeDealRow)
            
            ''' <summary>
            ''' The column fields stay Nothing until InitClass assigns them. Any code that reads
            ''' them before InitClass has run sees Nothing instead of a column.
            ''' </summary>
            Private columnqCshTrnID As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnRate As DataColumn
            
            Private columnMaturityPrinciple As DataColumn
            
            Private columnFaceValue As DataColumn
            
            Private columnSettCurrency As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnValueDate As DataColumn
            
            Private columnPayDate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnqCshType As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnSourceBankAccNo As DataColumn
            
            Private columnExchgRateSF As DataColumn
            
            Private columnCustodianCode As DataColumn
            
            Private columnUploaded As DataColumn
            
            Private columnRolloverFlag As DataColumn
            
            Private columnTenor As DataColumn
            
            Private columnFIDealer As DataColumn
            
            Private columnInterestRM As DataColumn
            
            Private columnRemarks As DataColumn
            
            Private columnFoCshAccruedValuation As DataColumn
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, and the order fixes each column's ordinal. Any
                ' positional access, such as an ItemArray assignment, maps values by this order,
                ' so reordering these lines changes which value lands in which column.
                Me.columnqCshTrnID = New DataColumn("qCshTrnID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqCshTrnID)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' Rate and ExchgRateSF are stored as Double. MaturityPrinciple, FaceValue and
                ' InterestRM are Decimal, so the amounts keep exact decimal digits while the rates
                ' use binary floating point.
                Me.columnRate = New DataColumn("Rate", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRate)
                Me.columnMaturityPrinciple = New DataColumn("MaturityPrinciple", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityPrinciple)
                Me.columnFaceValue = New DataColumn("FaceValue", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFaceValue)
                Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                ' TradeDate, ValueDate, PayDate and MaturityDate are all Date columns. Values
                ' stored in them must convert to Date or the assignment fails.
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnPayDate = New DataColumn("PayDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqCshType = New DataColumn("qCshType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqCshType)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnSourceBankAccNo = New DataColumn("SourceBankAccNo", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSourceBankAccNo)
                Me.columnExchgRateSF = New DataColumn("ExchgRateSF", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRateSF)
                Me.columnCustodianCode = New DataColumn("CustodianCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianCode)
                Me.columnUploaded = New DataColumn("Uploaded", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUploaded)
                ' RolloverFlag and Tenor are Integer columns, and so is FoCshAccruedValuation.
                ' Fractional values cannot be held in them.
                Me.columnRolloverFlag = New DataColumn("RolloverFlag", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRolloverFlag)
                Me.columnTenor = New DataColumn("Tenor", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTenor)
                Me.columnFIDealer = New DataColumn("FIDealer", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFIDealer)
                Me.columnInterestRM = New DataColumn("InterestRM", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnInterestRM)
                Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnFoCshAccruedValuation = New DataColumn("FoCshAccruedValuation", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFoCshAccruedValuation)
                ' Marking a column ReadOnly makes the row indexer reject edits to it with
                ' ReadOnlyException once the row belongs to the table. Values therefore come from
                ' loading, not from editing rows afterwards.
                Me.columnqCshTrnID.ReadOnly = true
                ' MaxLength applies only to String columns. Storing a string longer than the
                ' limit, for example 20 characters in qCshTrnID, raises an ArgumentException
                ' instead of truncating.
                Me.columnqCshTrnID.MaxLength = 19
                Me.columnqStockCode.ReadOnly = true
                Me.columnqStockCode.MaxLength = 50
                Me.columnqTrnCode.ReadOnly = true
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqFundCode.ReadOnly = true
                Me.columnqFundCode.MaxLength = 15
                Me.columnRate.ReadOnly = true
                Me.columnMaturityPrinciple.ReadOnly = true
                Me.columnFaceValue.ReadOnly = true
                Me.columnSettCurrency.ReadOnly = true
                Me.columnSettCurrency.MaxLength = 3
                Me.columnTradeDate.ReadOnly = true
                Me.columnValueDate.ReadOnly = true
                Me.columnPayDate.ReadOnly = true
                Me.columnMaturityDate.ReadOnly = true
                Me.columnqCshType.ReadOnly = true
                Me.columnqCshType.MaxLength = 3
                Me.columnqCPCode.ReadOnly = true
                Me.columnqCPCode.MaxLength = 20
                Me.columnSourceBankAccNo.ReadOnly = true
                Me.columnSourceBankAccNo.MaxLength = 50
                Me.columnExchgRateSF.ReadOnly = true
                Me.columnCustodianCode.ReadOnly = true
                Me.columnCustodianCode.MaxLength = 20
                Me.columnUploaded.ReadOnly = true
                Me.columnUploaded.MaxLength = 1
                Me.columnRolloverFlag.ReadOnly = true
                Me.columnTenor.ReadOnly = true
                Me.columnFIDealer.ReadOnly = true
                Me.columnFIDealer.MaxLength = 50
                Me.columnInterestRM.ReadOnly = true
                Me.columnRemarks.ReadOnly = true
                ' A limit of Integer.MaxValue leaves Remarks effectively unbounded, unlike the
                ' short code columns above it.
                Me.columnRemarks.MaxLength = 2147483647
                ' No MaxLength is set on the numeric and Date columns because the property has
                ' meaning only for strings.
                Me.columnFoCshAccruedValuation.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that already has this table's schema. It is not in Rows until
            ''' the caller adds it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function Newsp_GetPlacementandProposeDealRow() As sp_GetPlacementandProposeDealRow
                ' The cast cannot fail, because the base NewRow builds the row through
                ' NewRowFromBuilder.
                Return CType(Me.NewRow,sp_GetPlacementandProposeDealRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base class calls this hook whenever it needs a row object. Returning the
                ' typed class here is what lets every row of the table be cast to
                ' sp_GetPlacementandProposeDealRow.
                Return New sp_GetPlacementandProposeDealRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base DataTable which row class it stores, so the base can allocate and
                ' check rows of the typed class.
                Return GetType(sp_GetPlacementandProposeDealRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, then the typed event carries the same row, cast to
                ' the typed class, together with the unchanged DataRowAction.
                MyBase.OnRowChanged(e)
                RaiseEvent sp_GetPlacementandProposeDealRowChanged(Me, New sp_GetPlacementandProposeDealRowChangeEvent(CType(e.Row,sp_GetPlacementandProposeDealRow), e.Action))
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Raised while the change is still pending, before it is applied. Handlers receive
                ' the typed row.
                MyBase.OnRowChanging(e)
                RaiseEvent sp_GetPlacementandProposeDealRowChanging(Me, New sp_GetPlacementandProposeDealRowChangeEvent(CType(e.Row,sp_GetPlacementandProposeDealRow), e.Action))
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Same pattern as the change events: the base runs first, then the typed event
                ' fires for the removed row.
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_GetPlacementandProposeDealRowDeleted(Me, New sp_GetPlacementandProposeDealRowChangeEvent(CType(e.Row,sp_GetPlacementandProposeDealRow), e.Action))
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fired before deletion, so handlers can still read the row's values through the
                ' typed row.
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_GetPlacementandProposeDealRowDeleting(Me, New sp_GetPlacementandProposeDealRowChangeEvent(CType(e.Row,sp_GetPlacementandProposeDealRow), e.Action))
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub Removesp_GetPlacementandProposeDealRow(ByVal row As sp_GetPlacementandProposeDealRow)
                ' Rows.Remove takes the row out of the collection entirely instead of marking it
                ' Deleted. An adapter update will therefore not see it as a pending delete.
                Me.Rows.Remove(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The returned complex type describes the table as any number of elements from the
                ' XML Schema namespace, followed by one required element from the DataSet diffgram
                ' namespace, both processed laxly.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                ' A fresh DsProCshFo is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProCshFo = New DsProCshFo
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how MaxOccurs expresses "unbounded".
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                ' Both fixed attributes, the DataSet namespace and the table class name, let a
                ' reader of the schema map the element back to this typed table.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetPlacementandProposeDealDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the caller's set already holds schemas for the same target namespace, each
                ' one is serialized and compared byte for byte with this DataSet's schema. An
                ' identical one means the schema is already registered, so the type is returned
                ' without adding a duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once. Each candidate is then written into
                        ' s2 for comparison against it.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 reuses one stream for every candidate, so bytes left
                            ' over from an earlier schema cannot leak into the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized lengths cannot be identical, so the
                            ' byte loop runs only when the lengths match. For example, 812 bytes
                            ' against 790 bytes skips straight to the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream. AndAlso checks the
                                ' end of s1 first, so the loop never reads past the end of the
                                ' stream.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, and the type is
                                ' returned without touching the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from the set or no candidate matched. The
                ' DataSet schema is added, and the same type object is returned as on the match
                ' path.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_FENNODEXCashFlowRPFPCBCCDataTable
            Inherits TypedTableBase(Of sp_FENNODEXCashFlowRPFPCBCCRow)
            
            ''' <summary>
            ''' This field holds the table's only column. It is assigned by InitClass when the table
            ''' is constructed, and by InitVars after cloning or deserialization.
            ''' </summary>
            Private columnColumn1 As DataColumn
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                ' TableName is set before InitClass runs. BeginInit and EndInit bracket the column
                ' setup so the table treats it as one initialization.
                MyBase.New
                Me.TableName = "sp_FENNODEXCashFlowRPFPCBCC"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet's values. Otherwise this table keeps its default and follows
                ' whatever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two CultureInfo objects for the
                ' same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data.
                ' InitVars then re-points columnColumn1 at the restored column, since InitClass
                ' does not run on this path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property Column1Column() As DataColumn
                Get
                    ' Returns the field, which is Nothing if InitVars or InitClass has not run.
                    Return Me.columnColumn1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in Rows, including rows whose state is Deleted.
                    ' Browsable(False) hides the property from designer property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_FENNODEXCashFlowRPFPCBCCRow
                Get
                    ' The index is passed straight to Rows. An index outside 0 to Count - 1 raises
                    ' IndexOutOfRangeException.
                    Return CType(Me.Rows(index),sp_FENNODEXCashFlowRPFPCBCCRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These events use the typed handler, so subscribers receive the typed row instead of
            ''' a plain DataRow.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_FENNODEXCashFlowRPFPCBCCRowChanging As sp_FENNODEXCashFlowRPFPCBCCRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_FENNODEXCashFlowRPFPCBCCRowChanged As sp_FENNODEXCashFlowRPFPCBCCRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_FENNODEXCashFlowRPFPCBCCRowDeleting As sp_FENNODEXCashFlowRPFPCBCCRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_FENNODEXCashFlowRPFPCBCCRowDeleted As sp_FENNODEXCashFlowRPFPCBCCRowChangeEventHandler
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub Addsp_FENNODEXCashFlowRPFPCBCCRow(ByVal row As sp_FENNODEXCashFlowRPFPCBCCRow)
                ' The row must have been created by this table, for example through
                ' Newsp_FENNODEXCashFlowRPFPCBCCRow. Adding a row that belongs to another table
                ' raises ArgumentException.
                Me.Rows.Add(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function Addsp_FENNODEXCashFlowRPFPCBCCRow(ByVal Column1 As String) As sp_FENNODEXCashFlowRPFPCBCCRow
                ' The row is filled while still detached and then added. Setting ItemArray maps
                ' values by position, so Column1 lands at index 0. Passing "ABCD" yields a row
                ' whose Column1 is "ABCD". Passing "ABCDE" breaks the MaxLength of 4 and fails
                ' before the row is added.
                Dim rowsp_FENNODEXCashFlowRPFPCBCCRow As sp_FENNODEXCashFlowRPFPCBCCRow = CType(Me.NewRow,sp_FENNODEXCashFlowRPFPCBCCRow)
                Dim columnValuesArray() As Object = New Object() {Column1}
                rowsp_FENNODEXCashFlowRPFPCBCCRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_FENNODEXCashFlowRPFPCBCCRow)
                Return rowsp_FENNODEXCashFlowRPFPCBCCRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into an instance obtained from CreateInstance.
                ' InitVars then binds the clone's field to its own Column1 column, so the field
                ' does not stay Nothing and does not point at this table's column.
                Dim cln As sp_FENNODEXCashFlowRPFPCBCCDataTable = CType(MyBase.Clone,sp_FENNODEXCashFlowRPFPCBCCDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Overriding CreateInstance makes the base Clone and Copy produce this typed class
                ' instead of a plain DataTable.
                Return New sp_FENNODEXCashFlowRPFPCBCCDataTable
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' The column is looked up by name. If no column named Column1 exists, the lookup
                ' returns Nothing and so does Column1Column.
                Me.columnColumn1 = MyBase.Columns("Column1")
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The table holds one read-only String column capped at 4 characters. Values are
                ' expected to come from loading, not from edits made after a row is added.
                Me.columnColumn1 = New DataColumn("Column1", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnColumn1)
                Me.columnColumn1.ReadOnly = true
                Me.columnColumn1.MaxLength = 4
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function Newsp_FENNODEXCashFlowRPFPCBCCRow() As sp_FENNODEXCashFlowRPFPCBCCRow
                ' Returns a detached typed row that the caller must pass to
                ' Addsp_FENNODEXCashFlowRPFPCBCCRow or Rows.Add.
                Return CType(Me.NewRow,sp_FENNODEXCashFlowRPFPCBCCRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this hook. Returning the typed row is what keeps the casts
                ' in Item and Addsp_FENNODEXCashFlowRPFPCBCCRow valid.
                Return New sp_FENNODEXCashFlowRPFPCBCCRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base DataTable, matching the class built by
                ' NewRowFromBuilder.
                Return GetType(sp_FENNODEXCashFlowRPFPCBCCRow)
            End Function
        End Class
        
    End Class
    
End Namespace
