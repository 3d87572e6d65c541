' Defines the columns and row handling of two strongly typed DataTable classes nested in the
' DsProAgyBo DataSet. For the pvGetLodTranUploadPaidStatus table, InitClass adds twenty columns in
' a fixed order, makes LodID the primary key, and sets nullability, length and read-only rules.
' Rows come from NewRow, which the base table turns into the typed row class through
' NewRowFromBuilder; every row change or delete is passed on as a typed event after the base
' handler runs. GetTypedTableSchema supplies the XML schema used for serialization and adds the
' DataSet schema to the shared schema set only when an identical copy is not already there. The
' pvGetAgentPaymentTrnData table keeps one DataColumn field per column, exposes each through a
' read-only property, and its default constructor names the table and runs column setup between
' BeginInit and EndInit.
Namespace RS_Lodgement
Partial Public Class DsProAgyBo
    Inherits DataSet
    
    Partial Public Class pvGetLodTranUploadPaidStatusDataTable
        Inherits TypedTableBase(Of pvGetLodTranUploadPaidStatusRow)
        
        ''' <summary>
        ''' Adds the columns first and sets their rules afterwards, so every rule applies to a
        ''' column that already exists. The order of the Add calls fixes each column's ordinal, so
        ''' code that reads values by index depends on it. Each column is created with no expression
        ''' and MappingType.Element, so it holds plain stored values and is written as a child
        ''' element in XML.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' PaidStatus and qEventTrxID are the first two ordinals. Both are read-only and may
            ' hold DBNull, because they are never given AllowDBNull = false.
            Me.columnPaidStatus = New DataColumn("PaidStatus", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaidStatus)
            Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventTrxID)
            ' LodID is a Long, and it is the only column the unique constraint below covers.
            Me.columnLodID = New DataColumn("LodID", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLodID)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnAccPolicyNo = New DataColumn("AccPolicyNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccPolicyNo)
            ' The two Decimal amount columns get no MaxLength, because that limit applies only to
            ' string columns.
            Me.columnCommissionAmount = New DataColumn("CommissionAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommissionAmount)
            Me.columnClientName = New DataColumn("ClientName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientName)
            Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnCovenantCode = New DataColumn("CovenantCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCovenantCode)
            ' EffectiveDate and MatchDate are never marked AllowDBNull = false, so a row may leave
            ' them as DBNull. KeyInDate, added later, is required.
            Me.columnEffectiveDate = New DataColumn("EffectiveDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffectiveDate)
            Me.columnMatchDate = New DataColumn("MatchDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchDate)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnUploadFileName = New DataColumn("UploadFileName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploadFileName)
            Me.columnSubProductID = New DataColumn("SubProductID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubProductID)
            ' Rematch is a Boolean that may be DBNull. It is made read-only further down.
            Me.columnRematch = New DataColumn("Rematch", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRematch)
            Me.columnContributionAmount = New DataColumn("ContributionAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContributionAmount)
            Me.columnRecordType = New DataColumn("RecordType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordType)
            ' Passing True as the last argument makes this constraint the table's primary key on
            ' LodID. Rows.Find then works by LodID, and adding or merging a second row with the
            ' same LodID throws a ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnLodID}, true))
            ' Once a row belongs to the table, assigning a new value to a read-only column throws
            ' a ReadOnlyException. These values are meant to arrive when rows are filled or
            ' loaded, not to be edited afterwards.
            Me.columnPaidStatus.ReadOnly = true
            ' Assigning a string longer than MaxLength throws an ArgumentException, so these
            ' limits reject input before it ever reaches the database. For example, a 16-character
            ' PaidStatus is refused.
            Me.columnPaidStatus.MaxLength = 15
            Me.columnqEventTrxID.ReadOnly = true
            Me.columnqEventTrxID.MaxLength = 13
            ' With seed -1 and step -1, rows created locally are numbered -1, -2, -3 and so on.
            ' Their temporary keys therefore stay apart from positive LodID values loaded from the
            ' database and cannot trip the unique constraint against them.
            Me.columnLodID.AutoIncrement = true
            Me.columnLodID.AutoIncrementSeed = -1
            Me.columnLodID.AutoIncrementStep = -1
            Me.columnLodID.AllowDBNull = false
            ' Because LodID is read-only, code cannot change it by hand. New rows receive their
            ' key only from the auto-increment sequence.
            Me.columnLodID.ReadOnly = true
            Me.columnLodID.Unique = true
            ' From here on, each column marked AllowDBNull = false must hold a value before a row
            ' is added, or a NoNullAllowedException is thrown. Only PaidStatus, qEventTrxID,
            ' EffectiveDate, MatchDate and Rematch are left nullable.
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnAccPolicyNo.AllowDBNull = false
            Me.columnAccPolicyNo.MaxLength = 100
            Me.columnCommissionAmount.AllowDBNull = false
            Me.columnClientName.AllowDBNull = false
            Me.columnClientName.MaxLength = 350
            Me.columnqAgentCode.AllowDBNull = false
            Me.columnqAgentCode.MaxLength = 50
            Me.columnCovenantCode.AllowDBNull = false
            Me.columnCovenantCode.MaxLength = 100
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnStatus.AllowDBNull = false
            ' Status allows at most three characters, the tightest string limit in this table.
            Me.columnStatus.MaxLength = 3
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnUploadFileName.AllowDBNull = false
            ' UploadFileName allows up to 500 characters, the widest string limit in this table.
            Me.columnUploadFileName.MaxLength = 500
            Me.columnSubProductID.AllowDBNull = false
            Me.columnSubProductID.MaxLength = 100
            ' Rematch is read-only but not required, so loaded rows may carry either a value or
            ' DBNull.
            Me.columnRematch.ReadOnly = true
            Me.columnContributionAmount.AllowDBNull = false
            Me.columnRecordType.AllowDBNull = false
            ' RecordType is the last column set up and is required, with a 200-character limit.
            Me.columnRecordType.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpvGetLodTranUploadPaidStatusRow() As pvGetLodTranUploadPaidStatusRow
            ' The cast always succeeds, because NewRowFromBuilder below makes every row this table
            ' creates an instance of the typed row class.
            Return CType(Me.NewRow,pvGetLodTranUploadPaidStatusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New pvGetLodTranUploadPaidStatusRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(pvGetLodTranUploadPaidStatusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so handlers on the untyped RowChanged event see the
            ' change before handlers on the typed event. e.Action is passed on unchanged.
            MyBase.OnRowChanged(e)
            RaiseEvent pvGetLodTranUploadPaidStatusRowChanged(Me, New pvGetLodTranUploadPaidStatusRowChangeEvent(CType(e.Row,pvGetLodTranUploadPaidStatusRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' This fires before the proposed values are committed. An exception thrown from a
            ' handler here stops the change from taking effect.
            MyBase.OnRowChanging(e)
            RaiseEvent pvGetLodTranUploadPaidStatusRowChanging(Me, New pvGetLodTranUploadPaidStatusRowChangeEvent(CType(e.Row,pvGetLodTranUploadPaidStatusRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By the time this fires, the row is marked Deleted, so handlers can read its values
            ' only through DataRowVersion.Original.
            MyBase.OnRowDeleted(e)
            RaiseEvent pvGetLodTranUploadPaidStatusRowDeleted(Me, New pvGetLodTranUploadPaidStatusRowChangeEvent(CType(e.Row,pvGetLodTranUploadPaidStatusRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' The row is still intact when this fires, so handlers can read its current values
            ' before the delete takes place.
            MyBase.OnRowDeleting(e)
            RaiseEvent pvGetLodTranUploadPaidStatusRowDeleting(Me, New pvGetLodTranUploadPaidStatusRowChangeEvent(CType(e.Row,pvGetLodTranUploadPaidStatusRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepvGetLodTranUploadPaidStatusRow(ByVal row As pvGetLodTranUploadPaidStatusRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' This throwaway DataSet instance is created only so its Namespace and serializable
            ' schema can be read.
            Dim ds As DsProAgyBo = New DsProAgyBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maxOccurs, so any number of schema
            ' elements, including none, may come first.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' A MinOccurs of 1 makes the diffgram element required after the leading schema
            ' elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pvGetLodTranUploadPaidStatusDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for the same target namespace, each one is compared
            ' byte for byte with this DataSet's schema, so that an identical copy is not added a
            ' second time.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written once and reused for every comparison. s2 is refilled for each
                    ' candidate schema.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 clears the bytes of the previous candidate before the next
                        ' schema is written into it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different byte length cannot match, so the byte loop runs
                        ' only when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty on purpose: the condition itself reads one
                            ' byte from each stream and stops at the first mismatch or at the end
                            ' of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 reaches its end only when every byte matched. For example, with
                            ' two 5-byte schemas that differ at the third byte, the loop stops
                            ' with Position 3, which is not 5, so the search moves on to the next
                            ' candidate.
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already in xs, so the type is returned
                                ' without adding anything. The Finally block still closes both
                                ' streams.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed on every path, including the early return inside the
                    ' loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when xs has no schema for the namespace or none of them matches byte
            ' for byte. Either way, the type is returned after the schema has been added.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pvGetAgentPaymentTrnDataDataTable
        Inherits TypedTableBase(Of pvGetAgentPaymentTrnDataRow)
        
        ''' <summary>
        ''' Each DataColumn field here is read by its matching read-only ...Column property below,
        ''' which lets callers refer to a column without using its name as a string.
        ''' </summary>
        Private columnqTranID As DataColumn
        
        Private columnqProcessDate As DataColumn
        
        Private columnqAgentCode As DataColumn
        
        Private columnCloseDate As DataColumn
        
        Private columnAmount As DataColumn
        
        Private columnTax As DataColumn
        
        Private columnTaxRate As DataColumn
        
        Private columnNetAmount As DataColumn
        
        Private columnPaymentDate As DataColumn
        
        Private columnReversalDate As DataColumn
        
        Private columnPaymentRef As DataColumn
        
        Private columnVoucherNo As DataColumn
        
        Private columnCurrency As DataColumn
        
        Private columnCoBankAccount As DataColumn
        
        Private columnqBankAccount As DataColumn
        
        Private columnReversalFlag As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnAgentName As DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pvGetAgentPaymentTrnData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. Otherwise this table keeps inheriting the value from whichever
            ' DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names through ToString, not by object
            ' reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, because they are not
            ' inherited from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the table from serialized data, and InitVars is then
            ' called on the restored instance.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTranIDColumn() As DataColumn
            Get
                Return Me.columnqTranID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProcessDateColumn() As DataColumn
            Get
                Return Me.columnqProcessDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentCodeColumn() As DataColumn
            Get
                Return Me.columnqAgentCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CloseDateColumn() As DataColumn
            Get
                Return Me.columnCloseDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountColumn() As DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxColumn() As DataColumn
            Get
                Return Me.columnTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxRateColumn() As DataColumn
            Get
                Return Me.columnTaxRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetAmountColumn() As DataColumn
            Get
                Return Me.columnNetAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentDateColumn() As DataColumn
            Get
                Return Me.columnPaymentDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReversalDateColumn() As DataColumn
            Get
                Return Me.columnReversalDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentRefColumn() As DataColumn
            Get
                Return Me.columnPaymentRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VoucherNoColumn() As DataColumn
            Get
                Return Me.columnVoucherNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CurrencyColumn() As DataColumn
            Get
                Return Me.columnCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CoBankAccountColumn() As DataColumn
            Get
                Return Me.columnCoBankAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccountColumn() As DataColumn
            Get
                Return Me.columnqBankAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReversalFlagColumn() As DataColumn
            Get
                Return Me.columnReversalFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AgentNameColumn() As DataColumn
            Get
                Return Me.columnAgentName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pvGetAgentPaymentTrnDataRow
            Get
                Return CType(Me.Rows(index),pvGetAgentPaymentTrnDataRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvGetAgentPaymentTrnDataRowChanging As pvGetAgentPaymentTrnDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvGetAgentPaymentTrnDataRowChanged As pvGetAgentPaymentTrnDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvGetAgentPaymentTrnDataRowDeleting As pvGetAgentPaymentTrnDataRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
