' Strongly typed ADO.NET tables inside the DsProGenFo data set: one table of SELDALIX_TrnTrust
' rows and one of SELDALIX_MstClient client records. The trust table builds every new row through
' NewRowFromBuilder, so its row factory and its four row-event overrides can cast each DataRow to
' SELDALIX_TrnTrustRow. Each override calls the base DataTable handler first and then raises the
' matching typed event. GetTypedTableSchema returns a wrapper schema type for the table and adds
' the DsProGenFo schema to the caller's schema set unless a byte-identical copy is already there.
' The client table keeps one DataColumn field per column and exposes each through a read-only
' property, with typed row access by index and constructors for a fresh table, a copy of another
' table's settings, and deserialization.
Namespace RenvaNor
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_TrnTrustDataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_TrnTrustRow)
            
            ''' <summary>
            ''' Typed table for SELDALIX_TrnTrust rows. Every row it creates is built by
            ''' NewRowFromBuilder as an SELDALIX_TrnTrustRow, which is why the casts to that type
            ''' below hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_TrnTrustRow() As SELDALIX_TrnTrustRow
                ' The cast holds because NewRow goes through NewRowFromBuilder, which always
                ' builds an SELDALIX_TrnTrustRow. The row is detached until it is added to Rows.
                Return CType(Me.NewRow,SELDALIX_TrnTrustRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base table calls this for every new row. Returning any other row type would
                ' break the typed casts in NewSELDALIX_TrnTrustRow and in the event overrides.
                Return New SELDALIX_TrnTrustRow(builder)
            End Function
            
            ''' <summary>
            ''' The base DataTable uses this type when it creates arrays of rows, so it must match
            ''' the type NewRowFromBuilder returns. If the two disagree, typed arrays and the casts
            ''' in this class would fail at run time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(SELDALIX_TrnTrustRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so untyped RowChanged handlers see the change before
                ' the typed SELDALIX_TrnTrustRowChanged handlers. The same order holds in the three
                ' overrides below.
                MyBase.OnRowChanged(e)
                ' VB's RaiseEvent already does nothing when no handler is attached. Testing the
                ' hidden backing field first also skips building a SELDALIX_TrnTrustRowChangeEvent
                ' object when nobody listens.
                If (Not (Me.SELDALIX_TrnTrustRowChangedEvent) Is Nothing) Then
                    ' e.Action is passed through unchanged, so typed handlers can tell an add from
                    ' a change or a commit in the same way untyped handlers do.
                    RaiseEvent SELDALIX_TrnTrustRowChanged(Me, New SELDALIX_TrnTrustRowChangeEvent(CType(e.Row,SELDALIX_TrnTrustRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' An exception thrown by any handler here, untyped or typed, propagates out of the
                ' edit that raised it. Code that edits rows must expect that.
                MyBase.OnRowChanging(e)
                ' This runs before the change is stored, so typed handlers still see the row's
                ' values from before the edit.
                If (Not (Me.SELDALIX_TrnTrustRowChangingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_TrnTrustRowChanging(Me, New SELDALIX_TrnTrustRowChangeEvent(CType(e.Row,SELDALIX_TrnTrustRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time this runs the row is in the Deleted state. Reading its current
                ' values throws, so typed handlers must read the Original version instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me.SELDALIX_TrnTrustRowDeletedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_TrnTrustRowDeleted(Me, New SELDALIX_TrnTrustRowChangeEvent(CType(e.Row,SELDALIX_TrnTrustRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Unlike OnRowDeleted, this runs before the row is marked deleted, so handlers can
                ' still read its current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.SELDALIX_TrnTrustRowDeletingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_TrnTrustRowDeleting(Me, New SELDALIX_TrnTrustRowChangeEvent(CType(e.Row,SELDALIX_TrnTrustRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSELDALIX_TrnTrustRow(ByVal row As SELDALIX_TrnTrustRow)
                ' Rows.Remove takes the row out of the collection with no deleted record left
                ' behind. A data adapter update will then send no delete for it. Calling Delete on
                ' the row would keep it as Deleted until changes are accepted.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that stands for this table when it is serialized on its
            ''' own. The type's content is an optional run of inline XSD elements followed by one
            ''' DiffGram element. The DsProGenFo schema is also registered in xs so that the wrapper
            ''' can refer to it. The same wrapper type is returned whether or not the schema had to
            ''' be added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' type is the complex type handed back to the caller; sequence becomes its content
                ' model at the step that sets type.Particle.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A whole new DsProGenFo is created only to read its Namespace and its
                ' serializable schema. Each call therefore pays for building a full data set.
                Dim ds As DsProGenFo = New DsProGenFo()
                ' The first wildcard accepts elements from the XSD namespace, so an inline schema
                ' may precede the data. Lax processing validates them only where a matching
                ' declaration is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaParticle expresses maxOccurs="unbounded". With
                ' MinOccurs 0 this wildcard allows zero or more elements.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard takes the DiffGram element, which carries the rows together
                ' with their change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 makes the DiffGram element required. MaxOccurs keeps its default of
                ' 1, so exactly one may appear.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes carry fixed values: "namespace" is pinned to the data set's
                ' namespace and "tableTypeName" to this table's class name. A reader can use them
                ' to tell which table the payload belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SELDALIX_TrnTrustDataTable"
                type.Attributes.Add(attribute2)
                ' The sequence is attached only after both wildcards are in it, so the order in
                ' the schema is inline XSD first and DiffGram second.
                type.Particle = sequence
                ' This is the schema of the entire data set, not only this table. Its
                ' TargetNamespace is the key used to look for an existing copy in xs.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when xs already holds at least one schema for that
                ' namespace. Otherwise the method goes straight to adding dsSchema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the serialized DsProGenFo schema and s2 holds each candidate in
                    ' turn. Both are closed in the Finally block on every exit path, including the
                    ' early Return.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The data set schema is written once before the loop. Every candidate is
                        ' compared against these same bytes.
                        dsSchema.Write(s1)
                        ' xs.Schemas(namespace) can hold several schemas for one target namespace,
                        ' so each one is checked until a match is found.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each write so that bytes from a longer,
                            ' earlier candidate cannot remain at its end.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte length cannot be identical, so the byte
                            ' loop is skipped for them. For example, 812 bytes against 790 bytes
                            ' moves straight on to the next candidate.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because writing left each position at
                                ' its end. s1 must be rewound again for every candidate of equal
                                ' length.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop reads one byte from each stream per pass and stops at
                                ' the end of s1 or at the first mismatch. With two 500-byte
                                ' streams that differ at offset 37, both reads for that byte are
                                ' consumed, so s1.Position ends at 38, not 500.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Only a run that reached the end of s1 with every byte equal
                                ' leaves Position equal to Length. That means an identical schema
                                ' is already registered, so nothing is added.
                                If (s1.Position = s1.Length) Then
                                    ' The Finally block still closes both streams after this
                                    ' Return.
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
                ' Reached when xs had no schema for the namespace, or had one or more whose bytes
                ' differ from dsSchema. In the second case xs ends up with more than one schema
                ' for the same target namespace.
                xs.Add(dsSchema)
                ' The wrapper type is returned whether or not dsSchema was just added.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class SELDALIX_MstClientDataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_MstClientRow)
            
            ''' <summary>
            ''' Typed table for SELDALIX_MstClient client master records. XmlSerializer obtains its
            ''' schema through GetTypedTableSchema, as named in the XmlSchemaProviderAttribute on
            ''' the class. Each column field backs the read-only property of the same name plus
            ''' "Column", which returns the field as is.
            ''' </summary>
            Private columncode As Global.System.Data.DataColumn
            
            Private columnsalutation As Global.System.Data.DataColumn
            
            Private columnclient_name As Global.System.Data.DataColumn
            
            Private columnnew_ic As Global.System.Data.DataColumn
            
            Private columnold_ic As Global.System.Data.DataColumn
            
            Private columnlogin_id As Global.System.Data.DataColumn
            
            Private columnemail As Global.System.Data.DataColumn
            
            Private columnhome As Global.System.Data.DataColumn
            
            Private columnmobile As Global.System.Data.DataColumn
            
            Private columnoffice As Global.System.Data.DataColumn
            
            Private columngender As Global.System.Data.DataColumn
            
            Private columndob As Global.System.Data.DataColumn
            
            Private columnrace As Global.System.Data.DataColumn
            
            Private columnbumi As Global.System.Data.DataColumn
            
            Private columnreligion As Global.System.Data.DataColumn
            
            Private columnnationality As Global.System.Data.DataColumn
            
            Private columnepf_no As Global.System.Data.DataColumn
            
            Private columnaddr1 As Global.System.Data.DataColumn
            
            Private columnaddr2 As Global.System.Data.DataColumn
            
            Private columnaddr3 As Global.System.Data.DataColumn
            
            Private columnaddr4 As Global.System.Data.DataColumn
            
            Private columnaddr5 As Global.System.Data.DataColumn
            
            Private columnpostcode As Global.System.Data.DataColumn
            
            Private columnstate As Global.System.Data.DataColumn
            
            Private columncity As Global.System.Data.DataColumn
            
            Private columncountry As Global.System.Data.DataColumn
            
            Private columnstatus As Global.System.Data.DataColumn
            
            Private columnppa_no As Global.System.Data.DataColumn
            
            Private columnclnt_type As Global.System.Data.DataColumn
            
            Private columnepf_disbursement_date As Global.System.Data.DataColumn
            
            Private columnannual_income As Global.System.Data.DataColumn
            
            Private columnsi As Global.System.Data.DataColumn
            
            Private columnRiskProfile As Global.System.Data.DataColumn
            
            Private columnres_own_ship As Global.System.Data.DataColumn
            
            Private columnno_depend As Global.System.Data.DataColumn
            
            Private columnself_employed As Global.System.Data.DataColumn
            
            Private columnoccupation As Global.System.Data.DataColumn
            
            Private columnEmployer As Global.System.Data.DataColumn
            
            Private columnsource_of_funds As Global.System.Data.DataColumn
            
            Private columnsource_of_funds_remarks As Global.System.Data.DataColumn
            
            Private columnmom_maid_name As Global.System.Data.DataColumn
            
            Private columninc_prov_rel As Global.System.Data.DataColumn
            
            Private columnepfss As Global.System.Data.DataColumn
            
            Private columncrs_ind_clnt As Global.System.Data.DataColumn
            
            Private columncrs_ind_fr_tax_resident As Global.System.Data.DataColumn
            
            Private columncrs_cp_fr_tax_resident As Global.System.Data.DataColumn
            
            Private columnis_cooling_off As Global.System.Data.DataColumn
            
            Private columnmarital As Global.System.Data.DataColumn
            
            Private columnOP_ip As Global.System.Data.DataColumn
            
            Private columnold_ic_type As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Creates an empty, standalone client table named SELDALIX_MstClient.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "SELDALIX_MstClient"
                ' InitClass runs between BeginInit and EndInit, so the table stays in
                ' initialization mode while it is set up. EndInit finishes that mode before the
                ' constructor returns.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings, not columns or rows, from an existing table. table must belong to a
            ''' DataSet, because table.DataSet is read without a check and a table with no DataSet
            ''' would raise a NullReferenceException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its data set's value. Otherwise they are left unset here and are taken
                ' from whichever data set this table joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names. For example, "en-US" against
                ' "en-US" copies nothing, while "ms-MY" on a table inside an "en-US" data set
                ' copies the table's locale.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally. MinimumCapacity only sets
                ' how many rows the table makes room for in advance, not a limit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is rebuilt from binary serialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table's contents from info before InitVars
                ' runs. InitVars therefore sees the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property codeColumn() As Global.System.Data.DataColumn
                Get
                    ' Each of these column properties returns the stored DataColumn itself, not a
                    ' copy. Code can pass it to a row indexer or use it to change column settings
                    ' on the live table.
                    Return Me.columncode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property salutationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnsalutation
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property client_nameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnclient_name
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property new_icColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnnew_ic
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property old_icColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnold_ic
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property login_idColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnlogin_id
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnemail
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property homeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnhome
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mobileColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnmobile
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property officeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnoffice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property genderColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columngender
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dobColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columndob
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property raceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnrace
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bumiColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnbumi
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property religionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnreligion
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property nationalityColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnnationality
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property epf_noColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnepf_no
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property addr1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnaddr1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property addr2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnaddr2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property addr3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnaddr3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property addr4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnaddr4
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property addr5Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnaddr5
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property postcodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnpostcode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property stateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnstate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property cityColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columncity
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property countryColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columncountry
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnstatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ppa_noColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnppa_no
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property clnt_typeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnclnt_type
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property epf_disbursement_dateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnepf_disbursement_date
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property annual_incomeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnannual_income
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property siColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnsi
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RiskProfileColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRiskProfile
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property res_own_shipColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnres_own_ship
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property no_dependColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnno_depend
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property self_employedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnself_employed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property occupationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnoccupation
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmployerColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEmployer
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property source_of_fundsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnsource_of_funds
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property source_of_funds_remarksColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnsource_of_funds_remarks
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mom_maid_nameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnmom_maid_name
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property inc_prov_relColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columninc_prov_rel
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property epfssColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnepfss
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property crs_ind_clntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columncrs_ind_clnt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property crs_ind_fr_tax_residentColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columncrs_ind_fr_tax_resident
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property crs_cp_fr_tax_residentColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columncrs_cp_fr_tax_resident
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property is_cooling_offColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnis_cooling_off
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property maritalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnmarital
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OP_ipColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOP_ip
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property old_ic_typeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnold_ic_type
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) hides this property from designer property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows that are marked Deleted but not yet accepted, so it
                    ' can be larger than the number of live records.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Gives typed access by zero-based position in Rows. With a Count of 3, indices 0 to 2
            ''' are valid and index 3 throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_MstClientRow
                Get
                    ' Rows(index) returns rows of any state, so a row reached this way may be
                    ' Deleted. Reading its current values would then throw.
                    Return CType(Me.Rows(index),SELDALIX_MstClientRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Other classes subscribe with AddHandler and a
            ''' SELDALIX_MstClientRowChangeEventHandler delegate. Inside the class, VB also exposes
            ''' the backing field SELDALIX_MstClientRowChangingEvent, which is Nothing while no
            ''' handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClientRowChanging As SELDALIX_MstClientRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
