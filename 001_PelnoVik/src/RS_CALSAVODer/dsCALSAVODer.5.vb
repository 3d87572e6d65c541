' Holds part of a typed DataSet: the column layout, row factory, change events and XML schema hook
' of aaDerSecurityPdfDataTable, and the strongly typed row classes of four other tables. InitClass
' gives the table 31 columns, with qDerLink as the primary key. NewRow reaches NewRowFromBuilder,
' so every row object is the typed class. Each row caches its owning table and reads and writes
' its cells through that table's column objects. Row changes pass through the overridden On…
' hooks, which call the base handler first and then raise the matching typed event.
' GetTypedTableSchema supplies the schema when the table is serialized to XML and adds the DataSet
' schema to the caller's set unless an equal copy is already there.
Namespace RS_CALSAVODer
    
    Partial Public Class dsCALSAVODer
        Inherits System.Data.DataSet
        
        Partial Public Class aaDerSecurityPdfDataTable
            Inherits System.Data.TypedTableBase(Of aaDerSecurityPdfRow)
            
            ''' <summary>
            ''' Builds the table's columns and their rules. The order of the Add calls fixes each
            ''' column's ordinal position, and MappingType.Element makes each column an XML child
            ''' element rather than an attribute. The Nothing argument leaves each column without a
            ''' computed expression, so every value must be stored. The rules set further down apply
            ''' to every row added to this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' qDerLink is created first, so it is column 0; the unique primary-key constraint
                ' added after all columns refers to this column object.
                Me.columnqDerLink = New Global.System.Data.DataColumn("qDerLink", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqDerLink)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqDerType = New Global.System.Data.DataColumn("qDerType", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqDerType)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnExchange = New Global.System.Data.DataColumn("Exchange", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchange)
                ' The four date columns hold DateTime values. MaxLength is never set on them
                ' because that limit applies only to string columns.
                Me.columnIssueDate = New Global.System.Data.DataColumn("IssueDate", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIssueDate)
                Me.columnGuaranteedEndDate = New Global.System.Data.DataColumn("GuaranteedEndDate", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGuaranteedEndDate)
                Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                ' fPriceMultiple, fStrikePrice and fIntRate are binary Double columns. The mn…
                ' columns further down are Decimal, which stores values such as 0.1 exactly
                ' instead of as the nearest binary fraction.
                Me.columnfPriceMultiple = New Global.System.Data.DataColumn("fPriceMultiple", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                ' The Int32 columns reject any value that cannot be converted to a 32-bit integer
                ' when it is assigned.
                Me.columniContractMultiple = New Global.System.Data.DataColumn("iContractMultiple", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniContractMultiple)
                Me.columnmnSpotMthDep = New Global.System.Data.DataColumn("mnSpotMthDep", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmnSpotMthDep)
                Me.columnmnBackMthDep = New Global.System.Data.DataColumn("mnBackMthDep", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmnBackMthDep)
                Me.columnmnSpreadDep = New Global.System.Data.DataColumn("mnSpreadDep", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmnSpreadDep)
                Me.columnmnClearingFee = New Global.System.Data.DataColumn("mnClearingFee", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmnClearingFee)
                Me.columniMaxContractLimit = New Global.System.Data.DataColumn("iMaxContractLimit", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniMaxContractLimit)
                Me.columnvaOptType_PutCall = New Global.System.Data.DataColumn("vaOptType_PutCall", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaOptType_PutCall)
                Me.columnvaOptType_AE = New Global.System.Data.DataColumn("vaOptType_AE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaOptType_AE)
                Me.columnfStrikePrice = New Global.System.Data.DataColumn("fStrikePrice", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfStrikePrice)
                Me.columnvaLinkedAsset = New Global.System.Data.DataColumn("vaLinkedAsset", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaLinkedAsset)
                Me.columnfIntRate = New Global.System.Data.DataColumn("fIntRate", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfIntRate)
                Me.columndtLCD = New Global.System.Data.DataColumn("dtLCD", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndtLCD)
                Me.columndtNCD = New Global.System.Data.DataColumn("dtNCD", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndtNCD)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnvaFloatIndex = New Global.System.Data.DataColumn("vaFloatIndex", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaFloatIndex)
                Me.columniFrecuency = New Global.System.Data.DataColumn("iFrecuency", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniFrecuency)
                Me.columnBasis = New Global.System.Data.DataColumn("Basis", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBasis)
                Me.columnqFloatCurrency = New Global.System.Data.DataColumn("qFloatCurrency", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFloatCurrency)
                ' iCalcMethod and iTotalObsPeriod are Int16 columns, so only values from -32768 to
                ' 32767 fit. For example, assigning 40000 fails when the row value is set.
                Me.columniCalcMethod = New Global.System.Data.DataColumn("iCalcMethod", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniCalcMethod)
                Me.columnqCurrencyPair = New Global.System.Data.DataColumn("qCurrencyPair", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyPair)
                Me.columniTotalObsPeriod = New Global.System.Data.DataColumn("iTotalObsPeriod", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniTotalObsPeriod)
                Me.columnDerDescription = New Global.System.Data.DataColumn("DerDescription", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDerDescription)
                ' The final True makes this unique constraint the table's primary key. This lets
                ' Rows.Find look rows up by qDerLink. Adding a second row with an existing
                ' qDerLink throws a ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqDerLink}, true))
                ' Every column in this table is set to AllowDBNull = False, and none is given a
                ' default value. A new row therefore needs all 31 columns filled before it is
                ' added, or adding it fails with a NoNullAllowedException.
                Me.columnqDerLink.AllowDBNull = false
                ' This keeps the column's own Unique flag in line with the key constraint added
                ' just above.
                Me.columnqDerLink.Unique = true
                ' String limits are checked on assignment. For example, a 51-character qDerLink is
                ' rejected with an ArgumentException, while 50 characters are accepted.
                Me.columnqDerLink.MaxLength = 50
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqDerType.AllowDBNull = false
                ' qDerType and vaOptType_PutCall accept at most 3 characters, and vaOptType_AE at
                ' most 1, so a longer code fails on assignment.
                Me.columnqDerType.MaxLength = 3
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnExchange.AllowDBNull = false
                Me.columnExchange.MaxLength = 25
                Me.columnIssueDate.AllowDBNull = false
                Me.columnGuaranteedEndDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                ' The numeric columns from here on are non-nullable, so a zero must be stored
                ' explicitly where there is no value; DBNull is not accepted.
                Me.columnfPriceMultiple.AllowDBNull = false
                Me.columniContractMultiple.AllowDBNull = false
                Me.columnmnSpotMthDep.AllowDBNull = false
                Me.columnmnBackMthDep.AllowDBNull = false
                Me.columnmnSpreadDep.AllowDBNull = false
                Me.columnmnClearingFee.AllowDBNull = false
                Me.columniMaxContractLimit.AllowDBNull = false
                Me.columnvaOptType_PutCall.AllowDBNull = false
                Me.columnvaOptType_PutCall.MaxLength = 3
                Me.columnvaOptType_AE.AllowDBNull = false
                Me.columnvaOptType_AE.MaxLength = 1
                Me.columnfStrikePrice.AllowDBNull = false
                Me.columnvaLinkedAsset.AllowDBNull = false
                Me.columnvaLinkedAsset.MaxLength = 20
                Me.columnfIntRate.AllowDBNull = false
                Me.columndtLCD.AllowDBNull = false
                Me.columndtNCD.AllowDBNull = false
                ' qCurrencyCode and qFloatCurrency are capped at 3 characters, and qCurrencyPair
                ' below at 7.
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnvaFloatIndex.AllowDBNull = false
                Me.columnvaFloatIndex.MaxLength = 10
                Me.columniFrecuency.AllowDBNull = false
                Me.columnBasis.AllowDBNull = false
                Me.columnqFloatCurrency.AllowDBNull = false
                Me.columnqFloatCurrency.MaxLength = 3
                Me.columniCalcMethod.AllowDBNull = false
                Me.columnqCurrencyPair.AllowDBNull = false
                Me.columnqCurrencyPair.MaxLength = 7
                Me.columniTotalObsPeriod.AllowDBNull = false
                Me.columnDerDescription.AllowDBNull = false
                ' DerDescription is the widest text column; anything over 500 characters is
                ' refused when it is set.
                Me.columnDerDescription.MaxLength = 500
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's columns. It belongs to no Rows collection
            ''' until it is passed to Rows.Add, which is where the non-null and unique rules are
            ''' checked.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDerSecurityPdfRow() As aaDerSecurityPdfRow
                ' NewRow builds the row through NewRowFromBuilder below, so the cast to the typed
                ' row class holds.
                Return CType(Me.NewRow,aaDerSecurityPdfRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this factory for every row it creates, including rows made while
            ''' loading data, so each row in Rows is an aaDerSecurityPdfRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDerSecurityPdfRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to use when it allocates row arrays, so arrays
            ''' such as the result of Select hold this type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDerSecurityPdfRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so untyped RowChanged subscribers are notified before
            ''' the typed event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The typed event's backing delegate is Nothing when no handler is attached. In
                ' that case the event-args object is never allocated.
                If (Not (Me.aaDerSecurityPdfRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDerSecurityPdfRowChanged(Me, New aaDerSecurityPdfRowChangeEvent(CType(e.Row,aaDerSecurityPdfRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed to the row, so typed subscribers see the change in
            ''' progress, with e.Action saying which kind it is.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDerSecurityPdfRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDerSecurityPdfRowChanging(Me, New aaDerSecurityPdfRowChangeEvent(CType(e.Row,aaDerSecurityPdfRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' After deletion the row is in the Deleted state, so handlers of this event cannot
            ''' read its current values without a DeletedRowInaccessibleException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDerSecurityPdfRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDerSecurityPdfRowDeleted(Me, New aaDerSecurityPdfRowChangeEvent(CType(e.Row,aaDerSecurityPdfRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs while the row is still readable, before its state becomes Deleted, so handlers
            ''' that need the row's values should use this event rather than RowDeleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDerSecurityPdfRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDerSecurityPdfRowDeleting(Me, New aaDerSecurityPdfRowChangeEvent(CType(e.Row,aaDerSecurityPdfRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once instead of marking it
            ''' Deleted. A later data-adapter update therefore sees no pending delete for it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDerSecurityPdfRow(ByVal row As aaDerSecurityPdfRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML complex type that stands for this table when it is serialized on its
            ''' own. The type holds a sequence of two wildcards plus two fixed attributes. As a side
            ''' effect, the owning DataSet's schema is placed in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Filled in below and returned on both exit paths, whether or not the DataSet
                ' schema had to be added.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' This DataSet instance is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVODer = New dsCALSAVODer()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' such as an inline schema. Lax processing validates them only where a matching
                ' schema is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one element from the DataSet diffgram
                ' namespace; MaxOccurs is left at its default of 1. This element carries the row
                ' data.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes have fixed values, the DataSet's namespace and the table type
                ' name, so a reader can tell which typed table the XML belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDerSecurityPdfDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The rest of the method avoids adding a second copy of this schema under the same
                ' target namespace when xs already holds one that serializes to the same bytes.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both streams are closed in the Finally block, which also runs when the loop
                    ' returns early.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is written once into s1; each schema already
                        ' registered in xs under the same target namespace is then serialized into
                        ' s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from an earlier
                            ' candidate out of the length check and the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is tested first as a quick filter, so byte comparison
                            ' runs only for candidates of the same size.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound after writing so the comparison reads
                                ' from their first byte.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream in step, continuing while the
                                ' pair matches and s1 still has bytes left.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the comparison reached the end of s1, the existing schema
                                ' is taken as this one, and the type is returned without changing
                                ' xs.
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
                ' Reached when no schema exists for the namespace or no candidate passed the
                ' comparison, so the DataSet schema is added before returning.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDerTypeCalsavoRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Holds the owning table so every property below can index cells by column object
            ''' rather than looking columns up by name.
            ''' </summary>
            Private tableaaDerTypeCalsavo As aaDerTypeCalsavoDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Rows are only built through the owning table's NewRowFromBuilder, so Me.Table is
                ' always an aaDerTypeCalsavoDataTable and this cast holds.
                Me.tableaaDerTypeCalsavo = CType(Me.Table,aaDerTypeCalsavoDataTable)
            End Sub
            
            ''' <summary>
            ''' Each accessor reads and writes the cell through the cached table's column object. If
            ''' the cell holds DBNull, the String cast in the getter throws an InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qDerType() As String
                Get
                    Return CType(Me(Me.tableaaDerTypeCalsavo.qDerTypeColumn),String)
                End Get
                Set
                    ' Writing through the row indexer validates the value against the column. For
                    ' a row already in a table, it also raises that table's RowChanging and
                    ' RowChanged events.
                    Me(Me.tableaaDerTypeCalsavo.qDerTypeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DerTypeDesc() As String
                Get
                    Return CType(Me(Me.tableaaDerTypeCalsavo.DerTypeDescColumn),String)
                End Get
                Set
                    Me(Me.tableaaDerTypeCalsavo.DerTypeDescColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' The stored value is converted to Date on read; a DBNull cell makes this
                    ' conversion throw.
                    Return CType(Me(Me.tableaaDerTypeCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDerTypeCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableaaDerTypeCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableaaDerTypeCalsavo.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDerCurHedgeRatioCalsavoRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Cached owning table, used by the four accessors below to reach their column objects.
            ''' </summary>
            Private tableaaDerCurHedgeRatioCalsavo As aaDerCurHedgeRatioCalsavoDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The owning table is cast once here, and every property of this row reuses that
                ' reference.
                Me.tableaaDerCurHedgeRatioCalsavo = CType(Me.Table,aaDerCurHedgeRatioCalsavoDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tableaaDerCurHedgeRatioCalsavo.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDerCurHedgeRatioCalsavo.qFundCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HedgeCurrency() As String
                Get
                    Return CType(Me(Me.tableaaDerCurHedgeRatioCalsavo.HedgeCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tableaaDerCurHedgeRatioCalsavo.HedgeCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MinHedgeRatio and MaxHedgeRatio are read and written independently; nothing in this
            ''' class compares the two.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MinHedgeRatio() As Double
                Get
                    ' The Double cast succeeds only when the cell holds a number; DBNull causes an
                    ' InvalidCastException.
                    Return CType(Me(Me.tableaaDerCurHedgeRatioCalsavo.MinHedgeRatioColumn),Double)
                End Get
                Set
                    Me(Me.tableaaDerCurHedgeRatioCalsavo.MinHedgeRatioColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaxHedgeRatio() As Double
                Get
                    Return CType(Me(Me.tableaaDerCurHedgeRatioCalsavo.MaxHedgeRatioColumn),Double)
                End Get
                Set
                    Me(Me.tableaaDerCurHedgeRatioCalsavo.MaxHedgeRatioColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDORDAVIOFwdCurveHstRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Cached table reference for the ten typed accessors of this row class.
            ''' </summary>
            Private tableaaDORDAVIOFwdCurveHst As aaDORDAVIOFwdCurveHstDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Casting once here lets the accessors below use the typed column properties
                ' directly.
                Me.tableaaDORDAVIOFwdCurveHst = CType(Me.Table,aaDORDAVIOFwdCurveHstDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFwdCurveHst.ValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFwdCurveHst.ValueDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCurrencyPair() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFwdCurveHst.qCurrencyPairColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFwdCurveHst.qCurrencyPairColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This property reads and writes the Day column of this row, converting the cell to
            ''' Integer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Day() As Integer
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFwdCurveHst.DayColumn),Integer)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFwdCurveHst.DayColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The value is converted to Short, so it has to fit the 16-bit range both when read
            ''' and when written.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Source() As Short
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFwdCurveHst.SourceColumn),Short)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFwdCurveHst.SourceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Bid, Offer and the four delta properties below all use the same pattern: a Double
            ''' cast on read and a direct cell write on assignment.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Bid() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFwdCurveHst.BidColumn),Double)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFwdCurveHst.BidColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Offer() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFwdCurveHst.OfferColumn),Double)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFwdCurveHst.OfferColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Each delta property maps to its own column, so setting one leaves the other five
            ''' values unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BidCPDelta() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFwdCurveHst.BidCPDeltaColumn),Double)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFwdCurveHst.BidCPDeltaColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BidSLDelta() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFwdCurveHst.BidSLDeltaColumn),Double)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFwdCurveHst.BidSLDeltaColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OfferCPDelta() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFwdCurveHst.OfferCPDeltaColumn),Double)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFwdCurveHst.OfferCPDeltaColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OfferSLDelta() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFwdCurveHst.OfferSLDeltaColumn),Double)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFwdCurveHst.OfferSLDeltaColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvaaDerSecurityPDFSelectRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Casts the owning table once after the base constructor has attached the row to it,
            ''' so the accessors below can use its typed column properties.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tablepvaaDerSecurityPDFSelect = CType(Me.Table,pvaaDerSecurityPDFSelectDataTable)
            End Sub
            
            ''' <summary>
            ''' Every accessor in this class converts its cell to String, so each of them throws
            ''' when that cell holds DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvaaDerSecurityPDFSelect.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qEqtLink, qBndLink, qCshLink and qDerLink are separate columns, and a row may carry
            ''' values in any of them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEqtLink() As String
                Get
                    Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qEqtLinkColumn),String)
                End Get
                Set
                    Me(Me.tablepvaaDerSecurityPDFSelect.qEqtLinkColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBndLink() As String
                Get
                    Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qBndLinkColumn),String)
                End Get
                Set
                    Me(Me.tablepvaaDerSecurityPDFSelect.qBndLinkColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCshLink() As String
                Get
                    Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qCshLinkColumn),String)
                End Get
                Set
                    Me(Me.tablepvaaDerSecurityPDFSelect.qCshLinkColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qDerLink() As String
                Get
                    Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qDerLinkColumn),String)
                End Get
                Set
                    Me(Me.tablepvaaDerSecurityPDFSelect.qDerLinkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The setter stores the value through the row indexer, so the column checks its type
            ''' and any length limit on assignment.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ISINCode() As String
                Get
                    Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.ISINCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvaaDerSecurityPDFSelect.ISINCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The getter casts the stored cell to String. The setter writes through the same
            ''' column object, so a change here raises the owning table's row-change events.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetClass() As String
                Get
                    Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qAssetClassColumn),String)
                End Get
                Set
                    Me(Me.tablepvaaDerSecurityPDFSelect.qAssetClassColumn) = value
                End Set
            End Property
        End Class
        
    End Class
    
End Namespace
