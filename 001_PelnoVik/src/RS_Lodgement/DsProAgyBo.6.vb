' Holds part of a typed DataSet. It defines how the payment settlement transaction table lays out
' its columns and enforces their rules, builds typed rows, re-raises row events with typed
' arguments, removes rows and describes itself to XML schema sets. It also begins a second table
' holding agent charge codes, with its constructors, column accessors, indexer and typed events.
' Creating a row with NewRow passes through NewRowFromBuilder, so rows are always the typed row
' class. The event overrides depend on that for their casts. GetTypedTableSchema adds the dataset
' schema to a caller's schema set only when no byte-identical copy is already there.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits System.Data.DataSet
        
        Partial Public Class LorvoVexPaymentSettlementTrnDataTable
            Inherits System.Data.TypedTableBase(Of LorvoVexPaymentSettlementTrnRow)
            
            ''' <summary>
            ''' Defines the table's columns and then their rules. Each column is created with its
            ''' name and CLR type, no expression and element mapping for XML, then added to the
            ''' table. Adding in this order fixes each column's ordinal: qPaymentID is index 0 and
            ''' DebittingBankAcc is index 19. Moving a line here therefore shifts ItemArray
            ''' positions and any positional loading. The constraint and the column settings that
            ''' follow need the columns to exist already, so they come after all the adds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqPaymentID = New System.Data.DataColumn("qPaymentID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPaymentID)
                Me.columnqBatchID = New System.Data.DataColumn("qBatchID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBatchID)
                Me.columnqTranID = New System.Data.DataColumn("qTranID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTranID)
                Me.columnReferenceNo = New System.Data.DataColumn("ReferenceNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReferenceNo)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnBeneficiaryID = New System.Data.DataColumn("BeneficiaryID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBeneficiaryID)
                Me.columnBeneficiaryName = New System.Data.DataColumn("BeneficiaryName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBeneficiaryName)
                Me.columnBeneficiaryBankAcc = New System.Data.DataColumn("BeneficiaryBankAcc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBeneficiaryBankAcc)
                Me.columnqCPCode = New System.Data.DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnBICCode = New System.Data.DataColumn("BICCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBICCode)
                Me.columnqCurrencyCode = New System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                ' Amount is the only Decimal column. The remaining columns are strings, apart from
                ' the three Date columns UploadDate, PaymentDate and KeyInDate.
                Me.columnAmount = New System.Data.DataColumn("Amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmount)
                Me.columnPaymentType = New System.Data.DataColumn("PaymentType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentType)
                Me.columnPaymentNo = New System.Data.DataColumn("PaymentNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentNo)
                Me.columnStatus = New System.Data.DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnUploadDate = New System.Data.DataColumn("UploadDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadDate)
                Me.columnPaymentDate = New System.Data.DataColumn("PaymentDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentDate)
                Me.columnKeyInBy = New System.Data.DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnDebittingBankAcc = New System.Data.DataColumn("DebittingBankAcc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebittingBankAcc)
                ' Passing True as the last argument makes this constraint the primary key.
                ' Rows.Find can then look rows up by qPaymentID, and adding a second row with an
                ' existing payment ID raises a ConstraintException.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqPaymentID}, true))
                ' Every column in this table is set to reject DBNull, and none of them is given a
                ' default value. A new row therefore starts with DBNull in every column, and the
                ' caller must assign all twenty columns before the row can be added to the table.
                Me.columnqPaymentID.AllowDBNull = false
                ' Restates the uniqueness already implied by the primary-key constraint above.
                Me.columnqPaymentID.Unique = true
                ' MaxLength applies only to string columns, and a longer value is rejected when it
                ' is assigned. For example, a 19-character qPaymentID is accepted and a
                ' 20-character one throws. The limit is 19 here, and the same limit applies to
                ' qBatchID and qTranID.
                Me.columnqPaymentID.MaxLength = 19
                Me.columnqBatchID.AllowDBNull = false
                Me.columnqBatchID.MaxLength = 19
                Me.columnqTranID.AllowDBNull = false
                Me.columnqTranID.MaxLength = 19
                Me.columnReferenceNo.AllowDBNull = false
                Me.columnReferenceNo.MaxLength = 20
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnBeneficiaryID.AllowDBNull = false
                Me.columnBeneficiaryID.MaxLength = 50
                Me.columnBeneficiaryName.AllowDBNull = false
                Me.columnBeneficiaryName.MaxLength = 300
                Me.columnBeneficiaryBankAcc.AllowDBNull = false
                Me.columnBeneficiaryBankAcc.MaxLength = 20
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnBICCode.AllowDBNull = false
                Me.columnBICCode.MaxLength = 30
                Me.columnqCurrencyCode.AllowDBNull = false
                ' The currency code is capped at three characters, so a three-letter code fits and
                ' a four-character value is refused on assignment.
                Me.columnqCurrencyCode.MaxLength = 3
                ' Amount and the Date columns are given no MaxLength because that setting has no
                ' effect on non-string types. Only their non-null rule applies.
                Me.columnAmount.AllowDBNull = false
                Me.columnPaymentType.AllowDBNull = false
                Me.columnPaymentType.MaxLength = 50
                Me.columnPaymentNo.AllowDBNull = false
                Me.columnPaymentNo.MaxLength = 200
                Me.columnStatus.AllowDBNull = false
                ' Status takes at most two characters.
                Me.columnStatus.MaxLength = 2
                Me.columnUploadDate.AllowDBNull = false
                Me.columnPaymentDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnDebittingBankAcc.AllowDBNull = false
                ' DebittingBankAcc allows 50 characters, while BeneficiaryBankAcc above is capped
                ' at 20.
                Me.columnDebittingBankAcc.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that already has this table's schema. The row is not part of
            ''' Rows until it is passed to Rows.Add. Because NewRow goes through NewRowFromBuilder,
            ''' the cast cannot fail.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexPaymentSettlementTrnRow() As LorvoVexPaymentSettlementTrnRow
                Return CType(Me.NewRow,LorvoVexPaymentSettlementTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' NewRow goes through this override, so every row in this table is a
                ' LorvoVexPaymentSettlementTrnRow. The casts in the event overrides rely on that.
                Return New LorvoVexPaymentSettlementTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the DataTable machinery, which uses it whenever it
            ''' needs the row type, for example when building row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(LorvoVexPaymentSettlementTrnRow)
            End Function
            
            ''' <summary>
            ''' The base class is called first, so handlers of the plain RowChanged event run before
            ''' the typed handlers. The typed event is raised only when something has subscribed,
            ''' which avoids creating the wrapper arguments for nobody. The original e.Action, such
            ''' as Add, Change or Commit, is passed through unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.LorvoVexPaymentSettlementTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPaymentSettlementTrnRowChanged(Me, New LorvoVexPaymentSettlementTrnRowChangeEvent(CType(e.Row,LorvoVexPaymentSettlementTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a change is applied. An exception thrown by a handler here propagates
            ''' out of the edit and stops the change from taking effect, so this event is the place
            ''' for validation that vetoes a change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexPaymentSettlementTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPaymentSettlementTrnRowChanging(Me, New LorvoVexPaymentSettlementTrnRowChangeEvent(CType(e.Row,LorvoVexPaymentSettlementTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after the row has been marked Deleted. At that point its current values can no
            ''' longer be read, so handlers that need the data should use the Deleting event or read
            ''' the Original version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexPaymentSettlementTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPaymentSettlementTrnRowDeleted(Me, New LorvoVexPaymentSettlementTrnRowChangeEvent(CType(e.Row,LorvoVexPaymentSettlementTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires while the row can still be read, before its state changes to Deleted. This
            ''' makes it the last point at which handlers can inspect the row's current values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexPaymentSettlementTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPaymentSettlementTrnRowDeleting(Me, New LorvoVexPaymentSettlementTrnRowChangeEvent(CType(e.Row,LorvoVexPaymentSettlementTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and drops it from the collection at once, as if Delete
            ''' and AcceptChanges had been called together. No Deleted row is left behind for an
            ''' adapter to send to a database. Callers that need the deletion persisted should call
            ''' Delete on the row instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexPaymentSettlementTrnRow(ByVal row As LorvoVexPaymentSettlementTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes the table to XML serialization as a complex type. The type holds a
            ''' sequence of any elements from the XML Schema namespace followed by a diffgram
            ''' element, and carries two fixed attributes naming the dataset namespace and this
            ''' table type. As a side effect, it registers the full dataset schema in xs unless an
            ''' identical schema is already present under the same target namespace.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' Creates a throwaway dataset instance only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 and MaxOccurs Decimal.MaxValue make the schema-namespace element
                ' optional and unbounded. Lax processing validates those elements only when a
                ' matching declaration is available.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' At least one diffgram element is required, and no MaxOccurs is set, so the
                ' default of one applies.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attribute values tie the type to the dataset's namespace and to this
                ' table's class name, so XML carrying different values will not validate against
                ' it.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexPaymentSettlementTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Schemas are compared only when xs already holds something under the dataset's
                ' target namespace. Otherwise the code goes straight to adding the schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Our schema is serialized once into s1. Each candidate schema is written
                        ' into s2, which is emptied with SetLength(0) before each write so bytes
                        ' from an earlier candidate cannot remain.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths act as a cheap filter before the byte-by-byte pass,
                            ' since streams of different sizes cannot be identical. Both positions
                            ' are rewound to zero because the writes left them at the end of the
                            ' streams.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads the two streams in step and stops either at the end of s1
                                ' or when a pair of bytes differs. For two identical 3-byte
                                ' streams, three pairs are read and the position reaches 3, which
                                ' equals the length.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the candidate is taken as the
                                ' same schema. The type is returned without calling xs.Add, so the
                                ' schema is not registered twice.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both memory streams are closed on every path, including the early return
                        ' from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the target namespace was absent or no candidate matched. The
                ' dataset schema is then added to the caller's set before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _AgentChargeCodeCalsavoDataTable
            Inherits System.Data.TypedTableBase(Of _AgentChargeCodeCalsavoRow)
            
            ''' <summary>
            ''' The table name is set before initialization so the columns are built under it.
            ''' BeginInit and EndInit bracket InitClass so the table treats column setup as
            ''' initialization and completes any pending work when EndInit is called.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_AgentChargeCodeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings, not columns or rows, from an existing table. The source
            ''' table must belong to a DataSet, because each comparison reads table.DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its dataset's value. When they match, the new table keeps inheriting
                ' the value from whatever dataset it later joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names. Two en-US cultures count as equal, so
                ' nothing is copied in that case.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, whatever the dataset holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is deserialized. The base constructor restores the table's
            ''' contents, and InitVars runs only after that has finished.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each accessor returns the DataColumn held in a field, for use in expressions, Select
            ''' filters or direct indexing. The field is Nothing until it has been assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qChargeCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqChargeCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaximumColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMaximum
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MinimumColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMinimum
                End Get
            End Property
            
            ''' <summary>
            ''' The fixed amount, threshold amount and charge rate columns come in four numbered
            ''' sets, from 1 to 4, each with the same three members.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FixAmt1Column() As System.Data.DataColumn
                Get
                    Return Me.columnFixAmt1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ThresholdAmt1Column() As System.Data.DataColumn
                Get
                    Return Me.columnThresholdAmt1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ChargeRate1Column() As System.Data.DataColumn
                Get
                    Return Me.columnChargeRate1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FixAmt2Column() As System.Data.DataColumn
                Get
                    Return Me.columnFixAmt2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ThresholdAmt2Column() As System.Data.DataColumn
                Get
                    Return Me.columnThresholdAmt2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ChargeRate2Column() As System.Data.DataColumn
                Get
                    Return Me.columnChargeRate2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FixAmt3Column() As System.Data.DataColumn
                Get
                    Return Me.columnFixAmt3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ThresholdAmt3Column() As System.Data.DataColumn
                Get
                    Return Me.columnThresholdAmt3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ChargeRate3Column() As System.Data.DataColumn
                Get
                    Return Me.columnChargeRate3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FixAmt4Column() As System.Data.DataColumn
                Get
                    Return Me.columnFixAmt4
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ThresholdAmt4Column() As System.Data.DataColumn
                Get
                    Return Me.columnThresholdAmt4
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ChargeRate4Column() As System.Data.DataColumn
                Get
                    Return Me.columnChargeRate4
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInBy and KeyInDate in this table carry the same names as the matching columns in
            ''' the payment settlement table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows. That includes rows marked Deleted whose changes have not
            ''' yet been accepted. Browsable(False) hides the property from designer property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the row at a zero-based position to the typed class. The cast succeeds because
            ''' every row in the table is built as the typed class. An index outside 0 to Count
            ''' minus 1 throws, as Rows does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentChargeCodeCalsavoRow
                Get
                    Return CType(Me.Rows(index),_AgentChargeCodeCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events, carrying the row already cast to the
            ''' agent charge code type. Only Changing, Changed and Deleting are declared here.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentChargeCodeCalsavoRowChanging As _AgentChargeCodeCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentChargeCodeCalsavoRowChanged As _AgentChargeCodeCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentChargeCodeCalsavoRowDeleting As _AgentChargeCodeCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
