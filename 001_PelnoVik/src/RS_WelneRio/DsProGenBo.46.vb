' Defines two typed ADO.NET tables inside the DsProGenBo DataSet. The first table builds its nine
' columns and composite primary key in InitClass, creates rows of its own row class through the
' NewRowFromBuilder override, and passes each base row-change notification on as a typed event.
' Its shared GetTypedTableSchema method describes the table to XML serialization and adds the
' DataSet schema to the caller's schema set at most once per identical copy. The second table
' holds one DataColumn field per column, sets itself up through one of three constructors, and
' returns each field through a read-only property. The column fields are shared state: the
' properties return whatever the constructors have stored there.
Namespace RS_WelneRio
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class LorvoVexMasterExtHstDataTable
        Inherits TypedTableBase(Of LorvoVexMasterExtHstRow)
        
        ''' <summary>
        ''' Builds the table's schema. Each column is added to Columns as soon as it is created, so
        ''' the order of the Add calls sets the column ordinals: qMasterFlag is 0, HistoryDate 1,
        ''' qMasterID 2, qLoanAccCode 3, and so on up to ExpensePaid at 8. Code that reads rows by
        ''' index depends on this order, so reordering these pairs shifts every index after the
        ''' change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes WriteXml write each column as a child element of the row
            ' element rather than as an attribute. All nine columns use this mapping.
            Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterFlag)
            Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistoryDate)
            Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnqLoanAccCode = New DataColumn("qLoanAccCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqLoanAccCode)
            ' The five amount columns use Decimal, so their values are exact base-10 numbers
            ' rather than binary floating point.
            Me.columnIntEarned = New DataColumn("IntEarned", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntEarned)
            Me.columnIntPaid = New DataColumn("IntPaid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntPaid)
            Me.columnIntCapitalise = New DataColumn("IntCapitalise", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntCapitalise)
            Me.columnPenaltyIntPaid = New DataColumn("PenaltyIntPaid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenaltyIntPaid)
            Me.columnExpensePaid = New DataColumn("ExpensePaid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpensePaid)
            ' The constraint has to be added after its three columns are already in Columns,
            ' because a UniqueConstraint may only use columns of its own table. Passing True as
            ' the last argument also makes these columns the table's primary key. The key is the
            ' combination of all three: rows with (1, a date, "A") and (1, the same date, "B") can
            ' both exist, but adding a second (1, that date, "A") throws ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
            ' None of the nine columns accepts DBNull. A DataColumn defaults to DBNull, so every
            ' column must be given a value before the row is added. Otherwise Rows.Add throws
            ' NoNullAllowedException.
            Me.columnqMasterFlag.AllowDBNull = false
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnqMasterID.AllowDBNull = false
            ' With MaxLength set, assigning a qMasterID longer than 100 characters throws
            ' ArgumentException at the assignment, before any database is involved.
            Me.columnqMasterID.MaxLength = 100
            Me.columnqLoanAccCode.AllowDBNull = false
            ' The loan account code has the same check with a limit of 15 characters, so a
            ' 16-character string is rejected.
            Me.columnqLoanAccCode.MaxLength = 15
            Me.columnIntEarned.AllowDBNull = false
            Me.columnIntPaid.AllowDBNull = false
            Me.columnIntCapitalise.AllowDBNull = false
            Me.columnPenaltyIntPaid.AllowDBNull = false
            Me.columnExpensePaid.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a new detached row that already has the table's columns and defaults. It is not
        ''' in Rows until the caller adds it, and every non-null column must be filled before that.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLorvoVexMasterExtHstRow() As LorvoVexMasterExtHstRow
            ' The cast cannot fail because NewRow builds its row through the NewRowFromBuilder
            ' override below, which always creates a LorvoVexMasterExtHstRow.
            Return CType(Me.NewRow,LorvoVexMasterExtHstRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base DataTable calls this whenever it creates a row, including through NewRow,
            ' Load and XML reads. That makes every row in this table an instance of the typed row
            ' class.
            Return New LorvoVexMasterExtHstRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base DataTable which row class this table holds, so row arrays it builds
            ' for its callers use the typed class.
            Return GetType(LorvoVexMasterExtHstRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call comes first, so RowChanged handlers attached to the untyped event run
            ' before the typed event is raised.
            MyBase.OnRowChanged(e)
            ' The event field is Nothing when no handler is attached. Checking it first means no
            ' typed event-args object is allocated when nobody is listening.
            If (Not (Me.LorvoVexMasterExtHstRowChangedEvent) Is Nothing) Then
                ' The cast is safe because every row in this table comes from NewRowFromBuilder.
                ' e.Action is passed on unchanged, so handlers can tell an add from a change or a
                ' commit.
                RaiseEvent LorvoVexMasterExtHstRowChanged(Me, New LorvoVexMasterExtHstRowChangeEvent(CType(e.Row,LorvoVexMasterExtHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before a change takes effect. An exception thrown by any handler here, base
            ' or typed, stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexMasterExtHstRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexMasterExtHstRowChanging(Me, New LorvoVexMasterExtHstRowChangeEvent(CType(e.Row,LorvoVexMasterExtHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' When this runs, the row is already in the Deleted state, so handlers of the typed
            ' event can no longer read its current values. Reading them throws
            ' DeletedRowInaccessibleException, and only the Original version can be read.
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexMasterExtHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexMasterExtHstRowDeleted(Me, New LorvoVexMasterExtHstRowChangeEvent(CType(e.Row,LorvoVexMasterExtHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before the deletion, while the row's current values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexMasterExtHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexMasterExtHstRowDeleting(Me, New LorvoVexMasterExtHstRowChangeEvent(CType(e.Row,LorvoVexMasterExtHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexMasterExtHstRow(ByVal row As LorvoVexMasterExtHstRow)
            ' Rows.Remove takes the row out of the collection and detaches it at once. Unlike
            ' row.Delete, it leaves no Deleted row behind, so a later adapter update has no record
            ' of the removal.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' XML serialization calls this method by name, through the XmlSchemaProvider attribute on
        ''' the table class. It returns a complex type made of two wildcard elements and two fixed
        ''' attributes. It also makes sure the whole DsProGenBo schema is in the caller's schema
        ''' set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A new DsProGenBo instance is created only to read its Namespace and its serializable
            ' schema. It holds no data.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' This first wildcard accepts any number of elements from the XML Schema namespace,
            ' from zero to unbounded (Decimal.MaxValue). That lets an inline schema come before
            ' the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' This second wildcard accepts content in the DiffGram namespace and requires at least
            ' one such element. MaxOccurs is left at its default.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attribute values tie the serialized type to this DataSet's namespace and
            ' to the table type name below, so a reader can match the XML to this table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexMasterExtHstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' If the schema set has nothing under this target namespace, control skips straight to
            ' the Add below. Otherwise each schema already stored under that namespace is compared
            ' with this one before deciding whether to add it.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Both streams are created before the Try block, so the Finally block can close
                ' them on every path out, including the early Return inside the loop.
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written to s1 only once. Each candidate schema is then
                    ' written to s2 and compared against it.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 before each candidate is written. Without it,
                        ' one candidate's bytes would be appended after another's and the lengths
                        ' would never match.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first as a cheap filter. For example, a 900-byte
                        ' candidate against an 850-byte s1 is skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            ' Both positions go back to 0 because writing the schemas left each
                            ' stream positioned at its end.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each test reads one byte from each stream, and the streams advance
                            ' together. The loop ends when s1's position reaches its length or
                            ' when a pair of bytes differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' The decision is made from s1's position alone. Reaching the end
                            ' counts as a match, and the method returns without adding the schema
                            ' to the set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed here whether the loop returns early, finishes
                    ' normally or throws while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is not in the set or no stored schema passed the
            ' comparison. The DataSet schema is added, and the same complex type is returned as on
            ' the early path.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pvLorvoVexPositionMstExtHstDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionMstExtHstRow)
        
        ''' <summary>
        ''' The properties below return these column fields exactly as stored. Nothing in the
        ''' properties creates or looks up a column, so the fields are only as complete as the
        ''' constructor that ran.
        ''' </summary>
        Private columnqMasterFlag As DataColumn
        
        Private columnHistoryDate As DataColumn
        
        Private columnqMasterID As DataColumn
        
        Private columnqProductType As DataColumn
        
        Private columnPurchaseDate As DataColumn
        
        Private columnMarketValueDate As DataColumn
        
        Private columnMaturityDate As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnqStockCode As DataColumn
        
        Private columnParcelID As DataColumn
        
        Private columnUnitFaceValue As DataColumn
        
        Private columnCostSC As DataColumn
        
        Private columnCostFC As DataColumn
        
        Private columnDevCostFC As DataColumn
        
        Private columnStatus As DataColumn
        
        Private columnBookValue As DataColumn
        
        Private columnBookValue1Int As DataColumn
        
        Private columnMarketValueSC As DataColumn
        
        Private columnMarketValueFC As DataColumn
        
        Private columnRefMarketValueFC As DataColumn
        
        Private columnLastMarketValue As DataColumn
        
        Private columnExchgRate As DataColumn
        
        Private columnUnrealisedGainsStock As DataColumn
        
        Private columnDRGainsStock As DataColumn
        
        Private columnCRGainsStock As DataColumn
        
        Private columnUnrealisedGainsExchg As DataColumn
        
        Private columnDRGainsExchg As DataColumn
        
        Private columnCRGainsExchg As DataColumn
        
        Private columnTIncome As DataColumn
        
        Private columnTRealisedGain As DataColumn
        
        Private columnTRealisedGainFX As DataColumn
        
        Private columnTUnrealisedGainsStock As DataColumn
        
        Private columnTUnrealisedGainsExchg As DataColumn
        
        Private columnValGains As DataColumn
        
        Private columnCheckValReturn As DataColumn
        
        Private columnRatio As DataColumn
        
        Private columnPriceCurr As DataColumn
        
        Private columnPurchaseYTM As DataColumn
        
        Private columnValueYTM As DataColumn
        
        Private columnAccruedInterest As DataColumn
        
        Private columnDRAccruedInt As DataColumn
        
        Private columnCRAccruedInt As DataColumn
        
        Private columnAmortAccreation As DataColumn
        
        Private columnDRAmortAccre As DataColumn
        
        Private columnCRAmortAccre As DataColumn
        
        Private columnDiminution As DataColumn
        
        Private columnDRDiminution As DataColumn
        
        Private columnCRDiminution As DataColumn
        
        Private columnqBankAccNo As DataColumn
        
        Private columnqIntSector As DataColumn
        
        Private columnqRank As DataColumn
        
        Private columnBoard As DataColumn
        
        Private columnCloseCycle As DataColumn
        
        Private columnLCD As DataColumn
        
        Private columnNCD As DataColumn
        
        Private columnBndCalc_c As DataColumn
        
        Private columnExFaceValue As DataColumn
        
        Private columnExPreAcq As DataColumn
        
        Private columnExPreAcqSC As DataColumn
        
        Private columnPreAcqSC As DataColumn
        
        Private columnTestValue As DataColumn
        
        Private columnvaHedgeTagKey As DataColumn
        
        Private columniMultiEvtFlag As DataColumn
        
        Private columnfPriceMultiple As DataColumn
        
        Private columnfRefPrice As DataColumn
        
        Private columniDelta As DataColumn
        
        Private columnValFlag As DataColumn
        
        Private columnDuration As DataColumn
        
        Private columnMaturityProfit As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        Private columnqLoanAccCode As DataColumn
        
        Private columnIntEarned As DataColumn
        
        Private columnIntPaid As DataColumn
        
        Private columnIntCapitalise As DataColumn
        
        Private columnPenaltyIntPaid As DataColumn
        
        Private columnExpensePaid As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The table name is set before initialization. BeginInit and EndInit wrap InitClass so
            ' that it runs as one initialization batch, which EndInit then completes.
            MyBase.New
            Me.TableName = "pvLorvoVexPositionMstExtHst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table's value
            ' differs from its DataSet's. Where they match, this table keeps its own defaults.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names. For example, a table using "en-GB"
            ' inside a DataSet using "en-US" gets "en-GB" copied, while equal names copy nothing.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case, with no comparison against the
            ' DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the stored DataColumn object itself. Passing it as a row indexer, as in
        ''' row(table.qMasterFlagColumn), reaches the value without a lookup by column name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterFlagColumn() As DataColumn
            Get
                Return Me.columnqMasterFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As DataColumn
            Get
                Return Me.columnHistoryDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As DataColumn
            Get
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueDateColumn() As DataColumn
            Get
                Return Me.columnMarketValueDate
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
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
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
        Public ReadOnly Property ParcelIDColumn() As DataColumn
            Get
                Return Me.columnParcelID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        ''' <summary>
        ''' CostSC and CostFC are separate columns with separate accessors. A change to one has no
        ''' effect on the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As DataColumn
            Get
                Return Me.columnCostFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DevCostFCColumn() As DataColumn
            Get
                Return Me.columnDevCostFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValueColumn() As DataColumn
            Get
                Return Me.columnBookValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValue1IntColumn() As DataColumn
            Get
                Return Me.columnBookValue1Int
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueSCColumn() As DataColumn
            Get
                Return Me.columnMarketValueSC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueFCColumn() As DataColumn
            Get
                Return Me.columnMarketValueFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefMarketValueFCColumn() As DataColumn
            Get
                Return Me.columnRefMarketValueFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastMarketValueColumn() As DataColumn
            Get
                Return Me.columnLastMarketValue
            End Get
        End Property
        
        ''' <summary>
        ''' Like every accessor here, this has only a getter. Callers can change the column object's
        ''' properties, but they cannot swap the field for another column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateColumn() As DataColumn
            Get
                Return Me.columnExchgRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
            Get
                Return Me.columnUnrealisedGainsStock
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRGainsStockColumn() As DataColumn
            Get
                Return Me.columnDRGainsStock
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRGainsStockColumn() As DataColumn
            Get
                Return Me.columnCRGainsStock
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
            Get
                Return Me.columnUnrealisedGainsExchg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRGainsExchgColumn() As DataColumn
            Get
                Return Me.columnDRGainsExchg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRGainsExchgColumn() As DataColumn
            Get
                Return Me.columnCRGainsExchg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TIncomeColumn() As DataColumn
            Get
                Return Me.columnTIncome
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TRealisedGainColumn() As DataColumn
            Get
                Return Me.columnTRealisedGain
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TRealisedGainFXColumn() As DataColumn
            Get
                Return Me.columnTRealisedGainFX
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TUnrealisedGainsStockColumn() As DataColumn
            Get
                Return Me.columnTUnrealisedGainsStock
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TUnrealisedGainsExchgColumn() As DataColumn
            Get
                Return Me.columnTUnrealisedGainsExchg
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column object itself, so a change to its settings made through this property
        ''' is seen by every other caller that holds the column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValGainsColumn() As DataColumn
            Get
                Return Me.columnValGains
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckValReturnColumn() As DataColumn
            Get
                Return Me.columnCheckValReturn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RatioColumn() As DataColumn
            Get
                Return Me.columnRatio
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceCurrColumn() As DataColumn
            Get
                Return Me.columnPriceCurr
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseYTMColumn() As DataColumn
            Get
                Return Me.columnPurchaseYTM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueYTMColumn() As DataColumn
            Get
                Return Me.columnValueYTM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccruedInterestColumn() As DataColumn
            Get
                Return Me.columnAccruedInterest
            End Get
        End Property
        
        ''' <summary>
        ''' DRAccruedInt and CRAccruedInt each have their own field and accessor. Code working with
        ''' both needs both properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRAccruedIntColumn() As DataColumn
            Get
                Return Me.columnDRAccruedInt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRAccruedIntColumn() As DataColumn
            Get
                Return Me.columnCRAccruedInt
            End Get
        End Property
        
        ''' <summary>
        ''' The column name AmortAccreation is spelled this way in the field and the property, so
        ''' code that looks the column up by name must use this exact spelling.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortAccreationColumn() As DataColumn
            Get
                Return Me.columnAmortAccreation
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRAmortAccreColumn() As DataColumn
            Get
                Return Me.columnDRAmortAccre
            End Get
        End Property
        
        ''' <summary>
        ''' The last accessor in this class. Like the others, it returns Nothing if read before a
        ''' constructor has assigned its field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRAmortAccreColumn() As DataColumn
            Get
                Return Me.columnCRAmortAccre
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
