' Holds two typed DataTables nested in the DsProAgyBo DataSet: row removal and XML schema export
' for _AgentOverrideHistory, and the column fields, constructors, column accessors, row count and
' indexed row access for _AgentCalsavo. The schema method builds a complex type from two lax
' wildcards plus fixed namespace and tableTypeName attributes. It then adds the DataSet's own
' schema to the caller's XmlSchemaSet, unless a byte-for-byte equal copy is already registered
' under the same target namespace. _AgentCalsavo has three construction paths: the public
' constructor names the table and runs InitClass inside BeginInit/EndInit; the Friend one copies
' settings from an existing table; the serialization one lets the base restore state and then
' calls InitVars.
Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class _AgentOverrideHistoryDataTable
            Inherits Global.System.Data.TypedTableBase(Of _AgentOverrideHistoryRow)
            
            ''' <summary>
            ''' Takes the row out of the Rows collection at once rather than marking it Deleted, so
            ''' the row carries no pending delete and a later DataAdapter.Update sends nothing for
            ''' it. Callers who need the deletion written back must call Delete on the row instead
            ''' and leave it in the table until the update runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_AgentOverrideHistoryRow(ByVal row As _AgentOverrideHistoryRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table, for XmlSerializer. As a side effect it
            ''' may register the whole DataSet schema in the supplied set. The returned type is
            ''' built the same way on every path. Only whether xs gains dsSchema depends on what xs
            ''' already holds, so the method can be called repeatedly with the same set without
            ''' adding the same schema twice.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProAgyBo is created only to read its Namespace and its serializable
                ' schema. No data flows from it into the caller's objects, and the instance is
                ' dropped when the method returns.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                ' The first wildcard admits elements from the XML Schema namespace, which is where
                ' an inline schema sits ahead of the data when a DataSet is written with its
                ' schema.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs of 0 lets the inline schema element be absent altogether.
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaParticle expresses maxOccurs="unbounded", so
                ' any number of schema elements is accepted.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates matching elements only when a schema for them is
                ' available and skips them otherwise, so unknown content does not fail validation.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard admits the diffgram element that carries the table rows with
                ' their row states.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs of 1 with MaxOccurs left at its default of 1 requires exactly one
                ' diffgram element after the optional schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The namespace attribute is fixed to the DataSet's Namespace, so a reader can see
                ' which DataSet namespace the table belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                ' The table type name is a string literal, not derived from the class, so renaming
                ' the class leaves this value unchanged unless the literal is edited too.
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_AgentOverrideHistoryDataTable"
                type.Attributes.Add(attribute2)
                ' The two wildcards become the type's content in the order they were added: schema
                ' elements first, then the diffgram.
                type.Particle = sequence
                ' The full DataSet schema, not just this table's part, is what gets registered in
                ' xs. One registration covers every table of the DataSet.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison only runs when xs already holds at least one schema for the
                ' same target namespace. With none present, control goes straight to xs.Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the serialized candidate schema and s2 is reused as a scratch
                    ' buffer for each schema already in xs.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate is written once, outside the loop, because it does not
                        ' change while the existing schemas are compared against it.
                        dsSchema.Write(s1)
                        ' xs.Schemas(targetNamespace) yields every schema registered under that
                        ' namespace, so several earlier registrations are each checked in turn.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from the previous schema
                            ' from staying in the buffer. Without it, the length test would
                            ' compare against an accumulated stream.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Differing lengths rule a schema out without reading any bytes; only
                            ' equal-length pairs go on to the byte-by-byte loop.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are at their ends after Write, so both are rewound
                                ' to compare from the first byte.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per step and stops at the end of
                                ' s1 or at the first pair that differs. Example: two 100-byte
                                ' schemas that first differ at index 4 stop with Position at 5,
                                ' which is not 100, so no match is reported.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match. The existing
                                ' registration is kept and the type is returned without adding
                                ' dsSchema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit from the Try: an
                        ' early match Return, a normal end of the loop, or an exception from a
                        ' schema Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no registered schema matched, or when xs had no schema for the
                ' namespace at all. dsSchema is added so the set can resolve the DataSet types the
                ' returned complex type refers to.
                xs.Add(dsSchema)
                ' The same type object comes back whether or not dsSchema was added here.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _AgentCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of _AgentCalsavoRow)
            
            ''' <summary>
            ''' One field per column of _AgentCalsavo. The fields start as Nothing, and the matching
            ''' ...Column properties return them unchanged, so a column read before the fields are
            ''' assigned comes back as Nothing.
            ''' </summary>
            Private columnqAgentCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Each remaining field backs exactly one ...Column property below, in the same order.
            ''' Adding or renaming a column means changing the field, its property and whatever
            ''' assigns the field together, or the property will hand back Nothing.
            ''' </summary>
            Private columnqAgentComCategory As Global.System.Data.DataColumn
            
            Private columnqAgentType As Global.System.Data.DataColumn
            
            Private columnqAgencyCode As Global.System.Data.DataColumn
            
            Private columnqBranchCode As Global.System.Data.DataColumn
            
            Private columnqAccessAgent As Global.System.Data.DataColumn
            
            Private columnqAgentGroup As Global.System.Data.DataColumn
            
            Private columnSalutation As Global.System.Data.DataColumn
            
            Private columnAgentName As Global.System.Data.DataColumn
            
            Private columnStartDate As Global.System.Data.DataColumn
            
            Private columnTerminationDate As Global.System.Data.DataColumn
            
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnReferralType As Global.System.Data.DataColumn
            
            Private columnLeader As Global.System.Data.DataColumn
            
            Private columnIncorporationNo As Global.System.Data.DataColumn
            
            Private columnIndTINNo As Global.System.Data.DataColumn
            
            Private columnCompTINNo As Global.System.Data.DataColumn
            
            Private columnContactPerson As Global.System.Data.DataColumn
            
            Private columnDesignation As Global.System.Data.DataColumn
            
            Private columnEmployerName As Global.System.Data.DataColumn
            
            Private columnEmployerBusinessAddress As Global.System.Data.DataColumn
            
            Private columnEmployerBusinessAddress2 As Global.System.Data.DataColumn
            
            Private columnEmployerBusinessAddress3 As Global.System.Data.DataColumn
            
            Private columnEmployerBusinessAddress4 As Global.System.Data.DataColumn
            
            Private columnEmployerContact As Global.System.Data.DataColumn
            
            Private columnICNumber As Global.System.Data.DataColumn
            
            Private columnDOB As Global.System.Data.DataColumn
            
            Private columnRace As Global.System.Data.DataColumn
            
            Private columnBumi As Global.System.Data.DataColumn
            
            Private columnSex As Global.System.Data.DataColumn
            
            Private columnFax As Global.System.Data.DataColumn
            
            Private columnTel As Global.System.Data.DataColumn
            
            Private columnMobile As Global.System.Data.DataColumn
            
            Private columnEmail As Global.System.Data.DataColumn
            
            Private columnSecContactPerson As Global.System.Data.DataColumn
            
            Private columnSecDesignation As Global.System.Data.DataColumn
            
            Private columnSecICNumber As Global.System.Data.DataColumn
            
            Private columnSecTel As Global.System.Data.DataColumn
            
            Private columnSecMobile As Global.System.Data.DataColumn
            
            Private columnSecEmail As Global.System.Data.DataColumn
            
            Private columnAddress As Global.System.Data.DataColumn
            
            Private columnMailAddress As Global.System.Data.DataColumn
            
            Private columnAddress2 As Global.System.Data.DataColumn
            
            Private columnAddress3 As Global.System.Data.DataColumn
            
            Private columnAddress4 As Global.System.Data.DataColumn
            
            Private columnAddress5 As Global.System.Data.DataColumn
            
            Private columnMailAddress2 As Global.System.Data.DataColumn
            
            Private columnMailAddress3 As Global.System.Data.DataColumn
            
            Private columnMailAddress4 As Global.System.Data.DataColumn
            
            Private columnMailAddress5 As Global.System.Data.DataColumn
            
            Private columnRecruiter As Global.System.Data.DataColumn
            
            Private columnUpline As Global.System.Data.DataColumn
            
            Private columnRank As Global.System.Data.DataColumn
            
            Private columnTrailerFlag As Global.System.Data.DataColumn
            
            Private columnBankAccount1 As Global.System.Data.DataColumn
            
            Private columnBankAccount2 As Global.System.Data.DataColumn
            
            Private columnGSTRegNo As Global.System.Data.DataColumn
            
            Private columnGSTRegDate As Global.System.Data.DataColumn
            
            Private columnCrSettlementLag As Global.System.Data.DataColumn
            
            Private columnSubAgentType As Global.System.Data.DataColumn
            
            Private columnqCompanyID As Global.System.Data.DataColumn
            
            Private columnFXSource As Global.System.Data.DataColumn
            
            Private columnSuspendPaymentFlag As Global.System.Data.DataColumn
            
            Private columnWithholdingTaxFlag As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds a standalone _AgentCalsavo table. The name is set before initialization
            ''' starts, and the column setup runs inside a BeginInit/EndInit pair.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is assigned first, so it is already in place when InitClass runs
                ' and when the table is later added to a DataSet or written to XML.
                Me.TableName = "_AgentCalsavo"
                ' BeginInit puts the table into initialization mode, so work the DataTable defers
                ' until EndInit is not done column by column while InitClass sets the table up.
                Me.BeginInit
                Me.InitClass
                ' EndInit closes the initialization started above. Leaving it out would keep the
                ' table in its initializing state.
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Friend constructor that takes its settings from an existing table, which must belong
            ''' to a DataSet because table.DataSet is dereferenced on each comparison. It copies
            ''' settings only; no columns or rows are transferred.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' departs from its DataSet. The settings that match are not set on the new table
                ' and stay at their defaults.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString form, that is by culture name. Example: a
                ' source table on "ms-MY" inside a DataSet on "en-US" gives differing strings, so
                ' the table's Locale is copied; two "en-US" values leave Locale unset here.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, whatever the DataSet
                ' holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor used when the table is rebuilt from a SerializationInfo.
            ''' The base constructor restores the table's state from info first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' InitVars runs only after MyBase.New has restored the table from info, so
                ' anything it reads from the table is already present at that point.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the DataColumn object itself, not a value from any row. Use it to index a
            ''' row, as row(table.qAgentCodeColumn), or to read column metadata such as DataType,
            ''' ColumnName or AllowDBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            ''' <summary>
            ''' Like every ...Column property in this class, this getter does no lookup by name and
            ''' no check; it returns the backing field as it stands.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentComCategoryColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentComCategory
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgencyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBranchCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBranchCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAccessAgentColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAccessAgent
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentGroupColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentGroup
                End Get
            End Property
            
            ''' <summary>
            ''' Holding the DataColumn and indexing rows with it avoids a name lookup on each
            ''' access. It also keeps working if the ColumnName on the column object is changed at
            ''' run time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SalutationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSalutation
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgentNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAgentName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStartDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TerminationDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTerminationDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReferralTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReferralType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LeaderColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLeader
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IncorporationNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIncorporationNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IndTINNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIndTINNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CompTINNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCompTINNo
                End Get
            End Property
            
            ''' <summary>
            ''' The contact, employer and identity columns from here on follow the same rule as the
            ''' rest: one field, one read-only property, no setter. Callers cannot replace a column
            ''' through these properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ContactPersonColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnContactPerson
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DesignationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDesignation
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmployerNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEmployerName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmployerBusinessAddressColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEmployerBusinessAddress
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmployerBusinessAddress2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEmployerBusinessAddress2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmployerBusinessAddress3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEmployerBusinessAddress3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmployerBusinessAddress4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEmployerBusinessAddress4
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmployerContactColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEmployerContact
                End Get
            End Property
            
            ''' <summary>
            ''' The returned DataColumn is shared by every row of this table. Changing a property on
            ''' it, such as ReadOnly or DefaultValue, affects all rows, not only one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ICNumberColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnICNumber
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DOBColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDOB
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RaceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRace
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BumiColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBumi
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SexColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSex
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TelColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTel
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MobileColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMobile
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEmail
                End Get
            End Property
            
            ''' <summary>
            ''' The Sec... accessors return columns separate from the ContactPerson, Designation,
            ''' ICNumber, Tel, Mobile and Email columns above. Reading one set never returns the
            ''' other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecContactPersonColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecContactPerson
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecDesignationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecDesignation
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecICNumberColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecICNumber
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecTelColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecTel
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecMobileColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecMobile
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecEmailColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecEmail
                End Get
            End Property
            
            ''' <summary>
            ''' The Address and MailAddress accessors return separate columns, numbered up to 5.
            ''' Each column is independent, so nothing here joins the numbered parts into one
            ''' string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAddress
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MailAddressColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMailAddress
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAddress2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Address3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAddress3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Address4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAddress4
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Address5Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAddress5
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MailAddress2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMailAddress2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MailAddress3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMailAddress3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MailAddress4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMailAddress4
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MailAddress5Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMailAddress5
                End Get
            End Property
            
            ''' <summary>
            ''' The Recruiter, Upline and Rank accessors return plain columns. No relation or
            ''' constraint tying them to other rows is created in these properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RecruiterColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRecruiter
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UplineColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUpline
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RankColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRank
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrailerFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrailerFlag
                End Get
            End Property
            
            ''' <summary>
            ''' The two bank account accessors return two separate columns; neither property reads
            ''' or writes any row data.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankAccount1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankAccount1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankAccount2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankAccount2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTRegNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTRegNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTRegDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTRegDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrSettlementLagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCrSettlementLag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubAgentTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubAgentType
                End Get
            End Property
            
            ''' <summary>
            ''' qCompanyIDColumn is declared apart from the other q-prefixed accessors at the top of
            ''' the class, but it behaves the same way: it returns its field as it stands.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCompanyIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCompanyID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FXSourceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFXSource
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SuspendPaymentFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSuspendPaymentFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WithholdingTaxFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWithholdingTaxFlag
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInBy and KeyInDate come back as columns like the rest. These properties do not
            ''' fill or stamp them on any row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides this property from designer property grids. The value is the
            ''' size of the Rows collection, which still includes rows marked Deleted until
            ''' AcceptChanges or RejectChanges runs, so it can be larger than the number of live
            ''' rows.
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
            ''' The index is zero-based over Rows, and an index outside 0 to Count - 1 throws. The
            ''' cast assumes every row in this table is a _AgentCalsavoRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentCalsavoRow
                Get
                    ' Rows in the Deleted state are still returned by this indexer. Reading
                    ' current values from such a row throws, so callers filtering out deletions
                    ' should check RowState first.
                    Return CType(Me.Rows(index),_AgentCalsavoRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
