' Describes two typed in-memory payment tables in a DataSet and enforces their schema. The first
' table's InitClass creates the payment-file columns in a fixed order, then applies the key, null,
' length and read-only rules. Rows are created through NewRowFromBuilder, and row changes are
' passed on as typed events. GetTypedTableSchema supplies the XML schema for serialization and
' adds the DataSet schema to the caller's schema set only when no byte-identical copy is already
' there. The second table builds itself through the same BeginInit, InitClass and EndInit
' sequence, and exposes its columns, row count, row indexer and change events.
Namespace RS_QUAMEFEN
    
    Partial Public Class DsProAgyBo
        Inherits System.Data.DataSet
        
        Partial Public Class sp_GetPaymentFileViewDataTable
            Inherits System.Data.TypedTableBase(Of sp_GetPaymentFileViewRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, so their ordinal positions follow it; any code
                ' that reads a row by index instead of by name depends on this sequence staying
                ' the same.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnBeneficiaryID = New DataColumn("BeneficiaryID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBeneficiaryID)
                Me.columnBeneficiaryName = New DataColumn("BeneficiaryName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBeneficiaryName)
                Me.columnBeneficiaryBankAcc = New DataColumn("BeneficiaryBankAcc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBeneficiaryBankAcc)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnBICCode = New DataColumn("BICCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBICCode)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                ' Amount is typed as Decimal and the two dates as DateTime, so assigning text to
                ' them fails instead of being stored as a string; every other column here holds
                ' String.
                Me.columnAmount = New DataColumn("Amount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmount)
                Me.columnPaymentMode = New DataColumn("PaymentMode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentMode)
                Me.columnPaymentNo = New DataColumn("PaymentNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentNo)
                Me.columnUploadDate = New DataColumn("UploadDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadDate)
                Me.columnPaymentDate = New DataColumn("PaymentDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentDate)
                Me.columnqTranID = New DataColumn("qTranID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTranID)
                Me.columnReferenceNo = New DataColumn("ReferenceNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReferenceNo)
                Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnPaymentType = New DataColumn("PaymentType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentType)
                Me.columnPaymentGroupName = New DataColumn("PaymentGroupName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentGroupName)
                Me.columnBankAccName = New DataColumn("BankAccName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccName)
                Me.columnqPaymentID = New DataColumn("qPaymentID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPaymentID)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnTrnDesc = New DataColumn("TrnDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnDesc)
                Me.columnDebittingBankAcc = New DataColumn("DebittingBankAcc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebittingBankAcc)
                Me.columnIDType = New DataColumn("IDType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIDType)
                ' The final True argument makes this unique constraint the table's primary key on
                ' qPaymentID, so adding a second row with an existing qPaymentID raises a
                ' ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqPaymentID}, true))
                ' Columns set to AllowDBNull = False reject a row that is added with Nothing or
                ' DBNull in them; columns left unset here (BeneficiaryName, qTrnCode, PaymentMode
                ' and others) keep the default and accept nulls.
                Me.columnqFundCode.AllowDBNull = false
                ' MaxLength is checked when a string is assigned, so a 16-character qFundCode is
                ' refused while a 15-character one is accepted.
                Me.columnqFundCode.MaxLength = 15
                Me.columnBeneficiaryID.AllowDBNull = false
                Me.columnBeneficiaryID.MaxLength = 50
                Me.columnBeneficiaryName.MaxLength = 300
                Me.columnBeneficiaryBankAcc.AllowDBNull = false
                Me.columnBeneficiaryBankAcc.MaxLength = 20
                ' A ReadOnly column can be filled while its row is still detached, but assigning
                ' to it after the row joins the table throws; qTrnCode, PaymentMode,
                ' PaymentGroupName, StockName and TrnDesc all follow this rule.
                Me.columnqTrnCode.ReadOnly = true
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnBICCode.AllowDBNull = false
                Me.columnBICCode.MaxLength = 30
                Me.columnqCurrencyCode.AllowDBNull = false
                ' qCurrencyCode is capped at 3 characters, and qTrnCode and Status at 2, so longer
                ' codes are rejected on assignment.
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnAmount.AllowDBNull = false
                Me.columnPaymentMode.ReadOnly = true
                Me.columnPaymentMode.MaxLength = 150
                Me.columnPaymentNo.AllowDBNull = false
                Me.columnPaymentNo.MaxLength = 200
                Me.columnUploadDate.AllowDBNull = false
                Me.columnPaymentDate.AllowDBNull = false
                Me.columnqTranID.AllowDBNull = false
                Me.columnqTranID.MaxLength = 19
                Me.columnReferenceNo.AllowDBNull = false
                Me.columnReferenceNo.MaxLength = 20
                Me.columnStatus.AllowDBNull = false
                Me.columnStatus.MaxLength = 2
                Me.columnPaymentType.AllowDBNull = false
                Me.columnPaymentType.MaxLength = 50
                Me.columnPaymentGroupName.ReadOnly = true
                Me.columnPaymentGroupName.MaxLength = 27
                Me.columnBankAccName.MaxLength = 150
                ' qPaymentID is both non-null and unique, in agreement with the primary-key
                ' constraint added above; its 19-character limit matches qTranID's.
                Me.columnqPaymentID.AllowDBNull = false
                Me.columnqPaymentID.Unique = true
                Me.columnqPaymentID.MaxLength = 19
                Me.columnStockName.ReadOnly = true
                Me.columnStockName.MaxLength = 200
                Me.columnTrnDesc.ReadOnly = true
                Me.columnTrnDesc.MaxLength = 30
                Me.columnDebittingBankAcc.AllowDBNull = false
                Me.columnDebittingBankAcc.MaxLength = 50
                Me.columnIDType.MaxLength = 35
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetPaymentFileViewRow() As sp_GetPaymentFileViewRow
                ' NewRow routes through NewRowFromBuilder, so this cast always succeeds; the
                ' returned row is detached until it is added to Rows, and only then are the null
                ' and key rules checked.
                Return CType(Me.NewRow,sp_GetPaymentFileViewRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Called by the base DataTable whenever it needs a row, so every row in this table
                ' is an sp_GetPaymentFileViewRow.
                Return New sp_GetPaymentFileViewRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row type to use when it creates typed row arrays.
                Return GetType(sp_GetPaymentFileViewRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first so that generic RowChanged subscribers see the
                ' change before typed subscribers do.
                MyBase.OnRowChanged(e)
                ' The backing delegate of the typed event is Nothing when nobody has subscribed,
                ' so the wrapper event object is built only when at least one handler exists.
                If (Not (Me.sp_GetPaymentFileViewRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GetPaymentFileViewRowChanged(Me, New sp_GetPaymentFileViewRowChangeEvent(CType(e.Row,sp_GetPaymentFileViewRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Changing fires before the new values are committed, so an exception thrown by a
                ' handler propagates out of the assignment that triggered it.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetPaymentFileViewRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetPaymentFileViewRowChanging(Me, New sp_GetPaymentFileViewRowChangeEvent(CType(e.Row,sp_GetPaymentFileViewRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time Deleted fires, the row's current values can no longer be read;
                ' handlers need DataRowVersion.Original to inspect what was removed.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetPaymentFileViewRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetPaymentFileViewRowDeleted(Me, New sp_GetPaymentFileViewRowChangeEvent(CType(e.Row,sp_GetPaymentFileViewRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting fires while the row's values are still readable, which makes it the
                ' place to capture data before removal.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetPaymentFileViewRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetPaymentFileViewRowDeleting(Me, New sp_GetPaymentFileViewRowChangeEvent(CType(e.Row,sp_GetPaymentFileViewRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetPaymentFileViewRow(ByVal row As sp_GetPaymentFileViewRow)
                ' Rows.Remove removes the row outright instead of leaving a Deleted row behind, so
                ' a later adapter update sends no delete for it; to delete through the database,
                ' call Delete on the row.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML schema type used when this table is serialized on its own, and
                ' registers the DataSet schema in the caller's set if a byte-identical copy is not
                ' already present.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProAgyBo = New DsProAgyBo()
                ' The first wildcard admits zero or more elements from the XML Schema namespace
                ' with lax validation, which leaves room for the inline schema.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the DataSet diffgram
                ' namespace, which carries the row data.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed attributes record the DataSet's namespace and this table's type name,
                ' so a reader can match the XML back to this typed table.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetPaymentFileViewDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison is needed only when the set already holds some schema under the same
                ' target namespace; otherwise the DataSet schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1, and each candidate schema
                        ' from the set is serialized into s2 so that the two can be compared as
                        ' bytes.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clearing s2 before each candidate stops bytes left over from a
                            ' longer earlier candidate from entering the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates whose serialized length differs are skipped without a
                            ' byte scan; for example, 4,210 bytes against 4,198 moves straight on
                            ' to the next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the end of
                                ' s1 or at the first unequal pair; the body is empty because the
                                ' reads inside the condition do the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned without adding a duplicate schema to the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return on a match and any exception thrown while writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema shares the target namespace or no candidate matched, so
                ' the DataSet schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetPaymentViewDataTable
            Inherits System.Data.TypedTableBase(Of sp_GetPaymentViewRow)
            
            ''' <summary>
            ''' Builds an empty, ready-to-use table for the stored procedure result with all its
            ''' columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass so that constraints and columns are
                ' created on a table that is already named.
                Me.TableName = "sp_GetPaymentView"
                ' BeginInit and EndInit bracket InitClass so that the base table postpones
                ' constraint and expression setup until every column exists.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing table, not its columns or rows;
            ''' table.DataSet must not be Nothing, because each comparison reads it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when the source table
                ' overrides its DataSet, so values inherited from the DataSet stay inherited.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two CultureInfo objects for the
                ' same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, whether or not they differ
                ' from the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used during deserialization, when the base constructor has already rebuilt columns
            ''' and rows from the stream.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' InitVars is called instead of InitClass because the columns already exist; it
                ' only binds the typed column fields to them.
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCodeColumn() As DataColumn
                Get
                    ' Each column property returns the field bound during initialization, so it
                    ' stays Nothing if read before InitClass or InitVars has run.
                    Return Me.columnqCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qNameColumn() As DataColumn
                Get
                    Return Me.columnqName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIDColumn() As DataColumn
                Get
                    Return Me.columnqID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccColumn() As DataColumn
                Get
                    Return Me.columnqBankAcc
                End Get
            End Property
            
            ''' <summary>
            ''' qCPCode, BICCode and qCurrencyCode carry the same names as the payment-file table's
            ''' columns, while this table uses PayDate and VoucherNo in place of PaymentDate and
            ''' UploadDate.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BICCodeColumn() As DataColumn
                Get
                    Return Me.columnBICCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountColumn() As DataColumn
                Get
                    Return Me.columnAmount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentTypeColumn() As DataColumn
                Get
                    Return Me.columnPaymentType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentNoColumn() As DataColumn
                Get
                    Return Me.columnPaymentNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTranIDColumn() As DataColumn
                Get
                    Return Me.columnqTranID
                End Get
            End Property
            
            ''' <summary>
            ''' PayDate is a separate column from the payment-file table's PaymentDate; code that
            ''' moves data between the two tables has to map the names explicitly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayDateColumn() As DataColumn
                Get
                    Return Me.columnPayDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property VoucherNoColumn() As DataColumn
                Get
                    Return Me.columnVoucherNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentEntityColumn() As DataColumn
                Get
                    Return Me.columnPaymentEntity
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
            Public ReadOnly Property BankAccNameColumn() As DataColumn
                Get
                    Return Me.columnBankAccName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrnDescColumn() As DataColumn
                Get
                    Return Me.columnTrnDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebittingBankAccColumn() As DataColumn
                Get
                    Return Me.columnDebittingBankAcc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IDTypeColumn() As DataColumn
                Get
                    Return Me.columnIDType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Returns the same number as Rows.Count and is hidden from designer property
                    ' grids by the Browsable(False) attribute.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetPaymentViewRow
                Get
                    ' The cast always succeeds because rows are created as sp_GetPaymentViewRow;
                    ' an index outside 0 to Count - 1 throws from the Rows collection.
                    Return CType(Me.Rows(index),sp_GetPaymentViewRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised before a row change is committed, with the row already cast to
            ''' sp_GetPaymentViewRow and the DataRowAction that caused the change.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetPaymentViewRowChanging As sp_GetPaymentViewRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after the change is committed, so handlers see the row's new values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetPaymentViewRowChanged As sp_GetPaymentViewRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a row is deleted, while its current values can still be read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetPaymentViewRowDeleting As sp_GetPaymentViewRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
