' Defines the column layout, row creation, change events and XML schema for the typed table
' sp_GetPlacementandProposeDealDataTable, and the whole of the typed table
' sp_FENNODEXCashFlowRPFPCBCCDataTable, both nested in the DsProCshFo DataSet. In each table,
' InitClass builds the columns and stores them in the column fields. InitVars instead looks the
' columns up by name in a table whose columns already exist, such as a deserialized or cloned
' table. NewRowFromBuilder makes every row the table's own row class, so the casts in the indexer,
' the Add helpers and the row-event relays always succeed. Every column is read-only, so values
' can only be supplied while a row is still detached.
Namespace RS_CapitalService
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetPlacementandProposeDealDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GetPlacementandProposeDealRow)
        
        ''' <summary>
        ''' Adds 24 columns in a fixed order and then sets their read-only flags and string length
        ''' limits. The order sets each column's ordinal, so any code that fills rows through
        ''' ItemArray must supply values in this same sequence.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Each column is created with no expression and mapped as an XML element, so WriteXml
            ' emits each value as a child element of the row rather than as an attribute.
            Me.columnqCshTrnID = New Global.System.Data.DataColumn("qCshTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshTrnID)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            ' Rate and ExchgRateSF use Double, but the amount columns MaturityPrinciple, FaceValue
            ' and InterestRM use Decimal, so code that combines them has to convert explicitly
            ' between the two numeric types.
            Me.columnRate = New Global.System.Data.DataColumn("Rate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnMaturityPrinciple = New Global.System.Data.DataColumn("MaturityPrinciple", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityPrinciple)
            Me.columnFaceValue = New Global.System.Data.DataColumn("FaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaceValue)
            Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettCurrency)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDate)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnqCshType = New Global.System.Data.DataColumn("qCshType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshType)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnSourceBankAccNo = New Global.System.Data.DataColumn("SourceBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceBankAccNo)
            Me.columnExchgRateSF = New Global.System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateSF)
            Me.columnCustodianCode = New Global.System.Data.DataColumn("CustodianCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianCode)
            Me.columnUploaded = New Global.System.Data.DataColumn("Uploaded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploaded)
            ' RolloverFlag, Tenor and FoCshAccruedValuation hold integers rather than booleans or
            ' strings, so callers compare them numerically.
            Me.columnRolloverFlag = New Global.System.Data.DataColumn("RolloverFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRolloverFlag)
            Me.columnTenor = New Global.System.Data.DataColumn("Tenor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenor)
            Me.columnFIDealer = New Global.System.Data.DataColumn("FIDealer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIDealer)
            Me.columnInterestRM = New Global.System.Data.DataColumn("InterestRM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterestRM)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            ' The last column added is FoCshAccruedValuation, which gives it ordinal 23, the
            ' highest position in an ItemArray for this table.
            Me.columnFoCshAccruedValuation = New Global.System.Data.DataColumn("FoCshAccruedValuation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoCshAccruedValuation)
            ' Every column is marked ReadOnly. A value can be set while a row is detached, but
            ' once the row belongs to the table, any assignment throws, so rows are effectively
            ' fill-once.
            Me.columnqCshTrnID.ReadOnly = true
            ' MaxLength limits string columns only. With a limit of 19, setting qCshTrnID to a
            ' 20-character string throws an ArgumentException instead of truncating.
            Me.columnqCshTrnID.MaxLength = 19
            Me.columnqStockCode.ReadOnly = true
            Me.columnqStockCode.MaxLength = 50
            Me.columnqTrnCode.ReadOnly = true
            ' qTrnCode allows two characters, and SettCurrency and qCshType each allow three, so
            ' longer codes are rejected when a value is set or a row is loaded.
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
            ' Uploaded holds a single-character string rather than a Boolean, so callers compare
            ' it as text.
            Me.columnUploaded.MaxLength = 1
            Me.columnRolloverFlag.ReadOnly = true
            Me.columnTenor.ReadOnly = true
            Me.columnFIDealer.ReadOnly = true
            Me.columnFIDealer.MaxLength = 50
            Me.columnInterestRM.ReadOnly = true
            Me.columnRemarks.ReadOnly = true
            ' 2147483647 is Integer.MaxValue, so Remarks has no practical length limit, unlike the
            ' other string columns.
            Me.columnRemarks.MaxLength = 2147483647
            ' The Double, Decimal, Date and Integer columns get no MaxLength, because the setting
            ' applies only to string columns.
            Me.columnFoCshAccruedValuation.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema. Callers fill it and then add it through
        ''' Rows.Add. Until then it does not count toward Rows.Count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_GetPlacementandProposeDealRow() As sp_GetPlacementandProposeDealRow
            ' The cast cannot fail, because NewRow goes through NewRowFromBuilder below, which
            ' always builds this table's row class.
            Return CType(Me.NewRow,sp_GetPlacementandProposeDealRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a row, including NewRow and data loads.
        ''' Returning the typed row here is what makes all the typed casts in this class valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_GetPlacementandProposeDealRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class this table uses, and matches the type that
        ''' NewRowFromBuilder produces.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_GetPlacementandProposeDealRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first and raises the untyped RowChanged event, so untyped handlers
        ''' run before the typed sp_GetPlacementandProposeDealRowChanged event is raised with the
        ''' same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sp_GetPlacementandProposeDealRowChanged(Me, New sp_GetPlacementandProposeDealRowChangeEvent(CType(e.Row,sp_GetPlacementandProposeDealRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before the change is applied. The typed event passes the row together with the
        ''' DataRowAction, so handlers can tell an add from a change or a commit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sp_GetPlacementandProposeDealRowChanging(Me, New sp_GetPlacementandProposeDealRowChangeEvent(CType(e.Row,sp_GetPlacementandProposeDealRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Relays the deletion after the base handling. By this point the row is in the Deleted
        ''' state, so reading its current values from a handler throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sp_GetPlacementandProposeDealRowDeleted(Me, New sp_GetPlacementandProposeDealRowChangeEvent(CType(e.Row,sp_GetPlacementandProposeDealRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs while the row is still intact, so handlers can still read its values before it is
        ''' marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sp_GetPlacementandProposeDealRowDeleting(Me, New sp_GetPlacementandProposeDealRowChangeEvent(CType(e.Row,sp_GetPlacementandProposeDealRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' DataRowCollection.Remove removes the row outright rather than marking it Deleted, so no
        ''' deleted row is left for a later update to send to a data source.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_GetPlacementandProposeDealRow(ByVal row As sp_GetPlacementandProposeDealRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that XmlSchemaProviderAttribute asks for. It also makes sure
        ''' the DataSet's own schema is in xs, without adding a copy that is byte-for-byte equal to
        ''' one already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DsProCshFo instance is created only to read its Namespace and its serializable
            ' schema. Nothing else in the method uses it.
            Dim ds As DsProCshFo = New DsProCshFo()
            ' The first wildcard accepts any number of elements from the XML Schema namespace,
            ' including none; Decimal.MaxValue stands for unbounded. Lax processing validates
            ' those elements only where a matching declaration is available.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one element from the diffgram namespace.
            ' MaxOccurs is left at its default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes record the DataSet namespace and the table class name, so a reader
            ' of the schema can tell which typed table it describes.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_GetPlacementandProposeDealDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds schemas for this target namespace is a duplicate check
            ' needed. Otherwise control skips straight to adding dsSchema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is written to s1 once, and s1 is then compared against each
                    ' existing schema in turn.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate schema, so truncating it before each
                        ' write stops an earlier schema's bytes from being left in it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first as a cheap filter. For example, if s1 holds
                        ' 1200 bytes and a candidate writes 1180, that candidate is skipped
                        ' without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step, one byte at a time, and stops at the end
                            ' of s1 or at the first byte that differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the scan reaches the end of s1, the existing schema counts as a
                            ' match, and the type is returned without adding dsSchema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs on the early Return above, so both streams are
                    ' closed on every exit path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schemas exist for the namespace or when no candidate matched, in
            ' which case dsSchema is added alongside the existing ones.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_FENNODEXCashFlowRPFPCBCCDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_FENNODEXCashFlowRPFPCBCCRow)
        
        ''' <summary>
        ''' Holds the table's single column. It is set by InitClass for a new table and by InitVars
        ''' after deserialization or Clone.
        ''' </summary>
        Private columnColumn1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' TableName is set before InitClass runs. BeginInit and EndInit bracket the column
            ' setup, so the table is treated as initializing until all columns exist.
            MyBase.New
            Me.TableName = "sp_FENNODEXCashFlowRPFPCBCC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing table, and no columns are added here.
        ''' It expects table to belong to a DataSet, because it reads that DataSet's settings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. When they match, this table keeps its own value for them.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data. InitVars then points
        ''' columnColumn1 at the restored column, because InitClass is not run on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Column1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn1
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the number of rows in Rows, including rows in the Deleted state. It is hidden
        ''' from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' An index outside 0 to Count - 1 throws from the Rows collection. The cast always
        ''' succeeds because of NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_FENNODEXCashFlowRPFPCBCCRow
            Get
                Return CType(Me.Rows(index),sp_FENNODEXCashFlowRPFPCBCCRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the DataTable row events. They are raised only if this class
        ''' relays the base events, as the other table does in its OnRow overrides.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_FENNODEXCashFlowRPFPCBCCRowChanging As sp_FENNODEXCashFlowRPFPCBCCRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_FENNODEXCashFlowRPFPCBCCRowChanged As sp_FENNODEXCashFlowRPFPCBCCRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_FENNODEXCashFlowRPFPCBCCRowDeleting As sp_FENNODEXCashFlowRPFPCBCCRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_FENNODEXCashFlowRPFPCBCCRowDeleted As sp_FENNODEXCashFlowRPFPCBCCRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that the caller already created. It must be a detached row from this table,
        ''' or Rows.Add throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_FENNODEXCashFlowRPFPCBCCRow(ByVal row As sp_FENNODEXCashFlowRPFPCBCCRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates a row and fills it in one step. The value is placed through ItemArray before the
        ''' row is attached, which is the only point at which the read-only Column1 accepts it. A
        ''' string longer than 4 characters, such as "ABCDE", throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_FENNODEXCashFlowRPFPCBCCRow(ByVal Column1 As String) As sp_FENNODEXCashFlowRPFPCBCCRow
            Dim rowsp_FENNODEXCashFlowRPFPCBCCRow As sp_FENNODEXCashFlowRPFPCBCCRow = CType(Me.NewRow,sp_FENNODEXCashFlowRPFPCBCCRow)
            Dim columnValuesArray() As Object = New Object() {Column1}
            rowsp_FENNODEXCashFlowRPFPCBCCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_FENNODEXCashFlowRPFPCBCCRow)
            Return rowsp_FENNODEXCashFlowRPFPCBCCRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but not the data. InitVars then rebinds columnColumn1
        ''' to the clone's own column, so the clone never refers to this table's column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sp_FENNODEXCashFlowRPFPCBCCDataTable = CType(MyBase.Clone,sp_FENNODEXCashFlowRPFPCBCCDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this when it needs a new instance of this table, for example while
        ''' cloning, so the result is this typed class rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_FENNODEXCashFlowRPFPCBCCDataTable()
        End Function
        
        ''' <summary>
        ''' Looks the column up by name. If no column is named "Column1", the collection returns
        ''' Nothing and Column1Column then returns Nothing as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnColumn1 = MyBase.Columns("Column1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Column1 is the only column, so it has ordinal 0 and is the single value in any
            ' ItemArray for this table.
            Me.columnColumn1 = New Global.System.Data.DataColumn("Column1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn1)
            Me.columnColumn1.ReadOnly = true
            ' Column1 is read-only and limited to 4 characters. Values up to 4 characters are
            ' accepted, and any longer string is rejected when it is set.
            Me.columnColumn1.MaxLength = 4
        End Sub
        
        ''' <summary>
        ''' Returns a detached row. Because Column1 is read-only, its value must be set before the
        ''' row is added to the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_FENNODEXCashFlowRPFPCBCCRow() As sp_FENNODEXCashFlowRPFPCBCCRow
            Return CType(Me.NewRow,sp_FENNODEXCashFlowRPFPCBCCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is an sp_FENNODEXCashFlowRPFPCBCCRow, which the cast in
            ' Item relies on.
            Return New sp_FENNODEXCashFlowRPFPCBCCRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row class to the base DataTable, matching what NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_FENNODEXCashFlowRPFPCBCCRow)
        End Function
        
    End Class
    
End Class
End Namespace
