' Defines two tables of a typed ADO.NET DataSet: one holds switch-transaction rows with 23 typed
' columns, a two-column key and length rules, and the other holds a TotalUnits and TotalValues
' pair per row. Each table keeps its DataColumn objects in private fields so typed accessors can
' reach them without name lookups. Those fields are set when the schema is first built and set
' again by InitVars after deserialization or cloning. Row-level DataTable notifications go first
' to the base class and then to typed events that carry the typed row. The XML schema provider
' gives serializers a wrapper type and adds the dataset schema to the caller's schema set unless a
' byte comparison finds it already there.
Option Strict Off
Option Explicit On

Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pFoUTFSwitchTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of pFoUTFSwitchTrnRow)
            
            ''' <summary>
            ''' Builds the table's schema. Columns are created and added in a fixed order, and that
            ''' order is also the position order of a row's ItemArray, so inserting or moving a
            ''' column shifts every positional value after it. Constraints and column rules are set
            ''' only after all columns are in the table, because a unique constraint can only be
            ''' added over columns the table already contains.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Amount columns below are Decimal, while the rate columns and ExchgRateSF are
                ' Double. The three date columns are Date and FullRedemption is Boolean.
                Me.columnqUTFTrnID = New Global.System.Data.DataColumn("qUTFTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFTrnID)
                Me.columnqUTFOrderID = New Global.System.Data.DataColumn("qUTFOrderID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFOrderID)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                Me.columnTranUnit = New Global.System.Data.DataColumn("TranUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranUnit)
                Me.columnGrossProceed = New Global.System.Data.DataColumn("GrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGrossProceed)
                Me.columnUpfrontCharge = New Global.System.Data.DataColumn("UpfrontCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontCharge)
                Me.columnUpfrontRate = New Global.System.Data.DataColumn("UpfrontRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontRate)
                Me.columnNetProceed = New Global.System.Data.DataColumn("NetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetProceed)
                Me.columnSwitchFee = New Global.System.Data.DataColumn("SwitchFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwitchFee)
                Me.columnBaseCommAmt = New Global.System.Data.DataColumn("BaseCommAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCommAmt)
                Me.columnBaseCommRate = New Global.System.Data.DataColumn("BaseCommRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCommRate)
                Me.columnExchgRateSF = New Global.System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRateSF)
                Me.columnFullRedemption = New Global.System.Data.DataColumn("FullRedemption", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFullRedemption)
                Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnUploaded = New Global.System.Data.DataColumn("Uploaded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploaded)
                Me.columnStatusDesc = New Global.System.Data.DataColumn("StatusDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatusDesc)
                Me.columnqUTFGroupID = New Global.System.Data.DataColumn("qUTFGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFGroupID)
                ' The final True makes this pair the table's primary key, so Rows.Find and
                ' uniqueness work on (qUTFTrnID, qUTFOrderID) together. Adding a second row with
                ' trn "T1" and order "O1" raises a ConstraintException, while "T1" with "O2" is
                ' accepted.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqUTFTrnID, Me.columnqUTFOrderID}, true))
                ' Every column except StatusDesc refuses DBNull, and none is given a default
                ' value. A new row must therefore have all 22 of them set before it is added, or
                ' the add fails with a NoNullAllowedException.
                Me.columnqUTFTrnID.AllowDBNull = false
                ' MaxLength caps string length. Assigning a 20-character value to this
                ' 19-character column throws an ArgumentException rather than truncating the
                ' value.
                Me.columnqUTFTrnID.MaxLength = 19
                Me.columnqUTFOrderID.AllowDBNull = false
                Me.columnqUTFOrderID.MaxLength = 19
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.MaxLength = 15
                Me.columnTradeDate.AllowDBNull = false
                Me.columnValueDate.AllowDBNull = false
                Me.columnSettleDate.AllowDBNull = false
                Me.columnTranUnit.AllowDBNull = false
                Me.columnGrossProceed.AllowDBNull = false
                Me.columnUpfrontCharge.AllowDBNull = false
                Me.columnUpfrontRate.AllowDBNull = false
                Me.columnNetProceed.AllowDBNull = false
                Me.columnSwitchFee.AllowDBNull = false
                Me.columnBaseCommAmt.AllowDBNull = false
                Me.columnBaseCommRate.AllowDBNull = false
                Me.columnExchgRateSF.AllowDBNull = false
                Me.columnFullRedemption.AllowDBNull = false
                Me.columnRemarks.AllowDBNull = false
                ' This is Integer.MaxValue, so Remarks has no practical length limit. It still
                ' refuses DBNull, so a row with no remark needs a non-null value here.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnUploaded.AllowDBNull = false
                Me.columnUploaded.MaxLength = 2
                ' StatusDesc is the only column left nullable. It is limited to 100 characters but
                ' may hold DBNull.
                Me.columnStatusDesc.MaxLength = 100
                Me.columnqUTFGroupID.AllowDBNull = false
                Me.columnqUTFGroupID.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' NewRow goes through NewRowFromBuilder below, so this cast to the typed row succeeds.
            ''' The row is detached, and its key and non-null columns stay DBNull until the caller
            ''' fills them and adds the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpFoUTFSwitchTrnRow() As pFoUTFSwitchTrnRow
                Return CType(Me.NewRow,pFoUTFSwitchTrnRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this factory for every new or loaded row, which is how rows
            ''' of this table come out as pFoUTFSwitchTrnRow instead of a plain DataRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pFoUTFSwitchTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class the row type, which it uses when it builds typed row arrays,
            ''' such as the arrays that Select returns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pFoUTFSwitchTrnRow)
            End Function
            
            ''' <summary>
            ''' Each of the four overrides below first calls the base handler, so the ordinary
            ''' RowChanged family of events still fires. It then raises the typed event with the row
            ''' cast to pFoUTFSwitchTrnRow and the original DataRowAction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The handler field is checked so the typed event-args object is built only when
                ' someone is subscribed.
                If (Not (Me.pFoUTFSwitchTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent pFoUTFSwitchTrnRowChanged(Me, New pFoUTFSwitchTrnRowChangeEvent(CType(e.Row,pFoUTFSwitchTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the row change is applied, whereas the Changed pair above is raised
            ''' after it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pFoUTFSwitchTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent pFoUTFSwitchTrnRowChanging(Me, New pFoUTFSwitchTrnRowChangeEvent(CType(e.Row,pFoUTFSwitchTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Deleted is raised after the delete, so e.Row is in the Deleted state. Reading its
            ''' current values then throws a DeletedRowInaccessibleException, so handlers must use
            ''' DataRowVersion.Original.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pFoUTFSwitchTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pFoUTFSwitchTrnRowDeleted(Me, New pFoUTFSwitchTrnRowChangeEvent(CType(e.Row,pFoUTFSwitchTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Deleting is raised while the row still holds its current values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pFoUTFSwitchTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pFoUTFSwitchTrnRowDeleting(Me, New pFoUTFSwitchTrnRowChangeEvent(CType(e.Row,pFoUTFSwitchTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table outright, instead of marking it Deleted
            ''' as row.Delete would. No pending delete is left for a later update to a data source.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepFoUTFSwitchTrnRow(ByVal row As pFoUTFSwitchTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Shared schema provider for XML serialization. It returns a complex type that
            ''' describes the table as any XML Schema content followed by one diffgram element. As a
            ''' side effect, it registers the full dataset schema in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                ' First wildcard: zero to unbounded elements from the XML Schema namespace, where
                ' Decimal.MaxValue is how XmlSchema objects express unbounded. Lax processing
                ' validates content only where a declaration is available.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: at least one element from the DataSet diffgram namespace.
                ' MaxOccurs keeps its default of 1, so the payload is exactly one diffgram
                ' element.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes carry fixed values: the dataset namespace and the table type
                ' name. Instance XML may therefore only carry exactly those values.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pFoUTFSwitchTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas under the dataset's target namespace, each one is
                ' compared with the dataset schema before anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both streams are closed in the Finally block, including on the early Return
                    ' inside the loop.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds the dataset schema once. s2 is truncated and refilled for each
                        ' candidate, so its length and bytes reflect only that candidate.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only serializations of equal length are compared byte by byte, after
                            ' both streams are rewound. For example, a 4,000-byte candidate
                            ' against a 4,012-byte dataset schema is skipped at once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream and stops at the first
                                ' unequal pair or when s1 is exhausted. The body is empty because
                                ' the condition does all the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the existing schema
                                ' is kept and type is returned without adding dsSchema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for that namespace or no candidate matched. The
                ' dataset schema is then added and the same wrapper type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_UTFGetCurrentUnitnValueForRedeemptionDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_UTFGetCurrentUnitnValueForRedeemptionRow)
            
            ''' <summary>
            ''' Holds the TotalUnits column. InitVars sets it by name, so it is Nothing if the table
            ''' has no column of that name.
            ''' </summary>
            Private columnTotalUnits As Global.System.Data.DataColumn
            
            Private columnTotalValues As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Constructor for a standalone table. The name is set first, and then InitClass runs
            ''' between BeginInit and EndInit, so the table is in its initialization state while its
            ''' schema is set up.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_UTFGetCurrentUnitnValueForRedeemption"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table, but not its columns or rows. The
            ''' source table must belong to a DataSet, because its DataSet properties are read
            ''' without a null check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are set only when they differ from the
                ' source's DataSet. Matching values are left unset, so they are inherited from
                ' whatever dataset this table joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names through ToString, so "en-US" against "en-GB"
                ' counts as different.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whether or not they differ from the
                ' dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor. The base restores the table's contents, and then
            ''' InitVars reattaches the column fields by name; otherwise those private fields would
            ''' stay Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalUnitsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalUnits
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalValuesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalValues
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides Count from designer property grids. The value equals
            ''' Rows.Count, which is 0 for an empty table.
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
            ''' Rows(index) throws for an index outside 0 to Count-1. The cast succeeds for rows
            ''' created through this table's NewRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UTFGetCurrentUnitnValueForRedeemptionRow
                Get
                    Return CType(Me.Rows(index),sp_UTFGetCurrentUnitnValueForRedeemptionRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row events for this table. Handlers receive the typed change-event object
            ''' instead of the base DataRowChangeEventArgs.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UTFGetCurrentUnitnValueForRedeemptionRowChanging As sp_UTFGetCurrentUnitnValueForRedeemptionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UTFGetCurrentUnitnValueForRedeemptionRowChanged As sp_UTFGetCurrentUnitnValueForRedeemptionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UTFGetCurrentUnitnValueForRedeemptionRowDeleting As sp_UTFGetCurrentUnitnValueForRedeemptionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UTFGetCurrentUnitnValueForRedeemptionRowDeleted As sp_UTFGetCurrentUnitnValueForRedeemptionRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that the caller created with this table's NewRow and then filled.
            ''' Rows.Add rejects a row that is already attached to a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_UTFGetCurrentUnitnValueForRedeemptionRow(ByVal row As sp_UTFGetCurrentUnitnValueForRedeemptionRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and appends a row in one step, and returns the attached row.
            ''' TotalUnits is Decimal and TotalValues is Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_UTFGetCurrentUnitnValueForRedeemptionRow(ByVal TotalUnits As Decimal, ByVal TotalValues As Double) As sp_UTFGetCurrentUnitnValueForRedeemptionRow
                Dim rowsp_UTFGetCurrentUnitnValueForRedeemptionRow As sp_UTFGetCurrentUnitnValueForRedeemptionRow = CType(Me.NewRow,sp_UTFGetCurrentUnitnValueForRedeemptionRow)
                ' ItemArray is positional, so this relies on TotalUnits being the first column and
                ' TotalValues the second. With 120.5D and 3615.0, the row gets TotalUnits 120.5
                ' and TotalValues 3615.0.
                Dim columnValuesArray() As Object = New Object() {TotalUnits, TotalValues}
                rowsp_UTFGetCurrentUnitnValueForRedeemptionRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_UTFGetCurrentUnitnValueForRedeemptionRow)
                Return rowsp_UTFGetCurrentUnitnValueForRedeemptionRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into an instance made by CreateInstance. InitVars
            ''' then points the copy's fields at the copy's own columns, so they are not left unset
            ''' or pointing into the original table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_UTFGetCurrentUnitnValueForRedeemptionDataTable = CType(MyBase.Clone,sp_UTFGetCurrentUnitnValueForRedeemptionDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base operations such as Clone and Copy produce this typed class rather than a
            ''' plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_UTFGetCurrentUnitnValueForRedeemptionDataTable()
            End Function
            
            ''' <summary>
            ''' Re-reads both column fields by name from Columns. It is called after deserialization
            ''' and cloning, when the columns exist but this instance's fields have not been set to
            ''' them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTotalUnits = MyBase.Columns("TotalUnits")
                Me.columnTotalValues = MyBase.Columns("TotalValues")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
