' Holds part of the typed DataSet DsProGenBo: one typed table for wrap-fee journal entry rows, and
' a second typed table for end-of-day manual journal rows with its column fields, constructors,
' column accessors, row count and indexer. In the first table, InitClass builds the columns and
' their constraints, and InitVars re-points the column fields by name after Clone or
' deserialization. NewRowFromBuilder makes every new row a typed row, and the OnRow overrides pass
' the base row events on to typed events. GetTypedTableSchema serves XML serialization and adds
' the DataSet schema to a schema set only when no byte-identical copy is already there.
Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_GetWrapFeeJournalEntriesDataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_GetWrapFeeJournalEntriesRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting before a row is deleted; handlers get the row already cast
            ''' to SELDALIX_GetWrapFeeJournalEntriesRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetWrapFeeJournalEntriesRowDeleting As SELDALIX_GetWrapFeeJournalEntriesRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base table has marked the row deleted, so
            ''' handlers should not read its current values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetWrapFeeJournalEntriesRowDeleted As SELDALIX_GetWrapFeeJournalEntriesRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row made by NewSELDALIX_GetWrapFeeJournalEntriesRow or NewRow; a row that
            ''' already belongs to a table is rejected by Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_GetWrapFeeJournalEntriesRow(ByVal row As SELDALIX_GetWrapFeeJournalEntriesRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call; the parameter order must stay the same as the
            ''' column order set up in InitClass, because the values are assigned by position.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddSELDALIX_GetWrapFeeJournalEntriesRow( _
                        ByVal OP_PK_ID As String,  _
                        ByVal UW_order_no As String,  _
                        ByVal client_code As String,  _
                        ByVal BFECode As String,  _
                        ByVal branch As String,  _
                        ByVal fund_id As String,  _
                        ByVal fund_currency As String,  _
                        ByVal nav As Decimal,  _
                        ByVal net_amount As Decimal,  _
                        ByVal m_net_amount As Decimal,  _
                        ByVal net_sst_amount As Decimal,  _
                        ByVal m_net_sst_amount As Decimal,  _
                        ByVal unit As Decimal,  _
                        ByVal currency As String,  _
                        ByVal currency_rate As Decimal,  _
                        ByVal m_currency_rate As Decimal,  _
                        ByVal remark As String,  _
                        ByVal type As String,  _
                        ByVal workflow_code As String,  _
                        ByVal ref_no As String,  _
                        ByVal ip_address As String) As SELDALIX_GetWrapFeeJournalEntriesRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds here.
                Dim rowSELDALIX_GetWrapFeeJournalEntriesRow As SELDALIX_GetWrapFeeJournalEntriesRow = CType(Me.NewRow,SELDALIX_GetWrapFeeJournalEntriesRow)
                ' Position matters: OP_PK_ID lands in column 0 and ip_address in column 20, which
                ' is the order InitClass adds the 21 columns in.
                Dim columnValuesArray() As Object = New Object() {OP_PK_ID, UW_order_no, client_code, BFECode, branch, fund_id, fund_currency, nav, net_amount, m_net_amount, net_sst_amount, m_net_sst_amount, unit, currency, currency_rate, m_currency_rate, remark, type, workflow_code, ref_no, ip_address}
                ' The row is still detached at this point, which is why the read-only columns such
                ' as nav, unit and type can take values here; string values longer than a column's
                ' MaxLength are rejected, e.g. a 4-character currency against MaxLength 3.
                rowSELDALIX_GetWrapFeeJournalEntriesRow.ItemArray = columnValuesArray
                ' Adding checks the non-null rules, so a Nothing OP_PK_ID, client_code, currency,
                ' remark or ref_no makes this call throw and leaves the row out of the table.
                Me.Rows.Add(rowSELDALIX_GetWrapFeeJournalEntriesRow)
                Return rowSELDALIX_GetWrapFeeJournalEntriesRow
            End Function
            
            ''' <summary>
            ''' Copies the schema but not the rows; the base Clone creates the new table through
            ''' CreateInstance, so the result can be cast back to this typed table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As SELDALIX_GetWrapFeeJournalEntriesDataTable = CType(MyBase.Clone,SELDALIX_GetWrapFeeJournalEntriesDataTable)
                ' The clone's column fields must point at the clone's own columns; without this
                ' step the typed column properties of the clone would not refer to the clone's
                ' columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this whenever it needs a fresh table of the same kind, for
            ''' example in Clone, so the copy stays a SELDALIX_GetWrapFeeJournalEntriesDataTable and
            ''' not a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New SELDALIX_GetWrapFeeJournalEntriesDataTable()
            End Function
            
            ''' <summary>
            ''' Re-points each column field at the column of the same name already in the table; a
            ''' missing name gives Nothing for that field, because the string indexer of Columns
            ''' returns Nothing for an unknown name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnOP_PK_ID = MyBase.Columns("OP_PK_ID")
                Me.columnUW_order_no = MyBase.Columns("UW_order_no")
                Me.columnclient_code = MyBase.Columns("client_code")
                Me.columnBFECode = MyBase.Columns("BFECode")
                Me.columnbranch = MyBase.Columns("branch")
                Me.columnfund_id = MyBase.Columns("fund_id")
                Me.columnfund_currency = MyBase.Columns("fund_currency")
                Me.columnnav = MyBase.Columns("nav")
                Me.columnnet_amount = MyBase.Columns("net_amount")
                Me.columnm_net_amount = MyBase.Columns("m_net_amount")
                Me.columnnet_sst_amount = MyBase.Columns("net_sst_amount")
                Me.columnm_net_sst_amount = MyBase.Columns("m_net_sst_amount")
                Me.columnunit = MyBase.Columns("unit")
                Me.columncurrency = MyBase.Columns("currency")
                Me.columncurrency_rate = MyBase.Columns("currency_rate")
                Me.columnm_currency_rate = MyBase.Columns("m_currency_rate")
                Me.columnremark = MyBase.Columns("remark")
                Me.columntype = MyBase.Columns("type")
                Me.columnworkflow_code = MyBase.Columns("workflow_code")
                Me.columnref_no = MyBase.Columns("ref_no")
                Me.columnip_address = MyBase.Columns("ip_address")
            End Sub
            
            ''' <summary>
            ''' Creates all 21 columns in the order that fixes each column's ItemArray position,
            ''' then applies the nullability, read-only and length rules that every row of this
            ''' table is checked against.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column maps to an XML element, so each value is written as a child element
                ' of the row when the table is serialized.
                Me.columnOP_PK_ID = New Global.System.Data.DataColumn("OP_PK_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOP_PK_ID)
                Me.columnUW_order_no = New Global.System.Data.DataColumn("UW_order_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUW_order_no)
                Me.columnclient_code = New Global.System.Data.DataColumn("client_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnclient_code)
                Me.columnBFECode = New Global.System.Data.DataColumn("BFECode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFECode)
                Me.columnbranch = New Global.System.Data.DataColumn("branch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbranch)
                Me.columnfund_id = New Global.System.Data.DataColumn("fund_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfund_id)
                Me.columnfund_currency = New Global.System.Data.DataColumn("fund_currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfund_currency)
                Me.columnnav = New Global.System.Data.DataColumn("nav", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnav)
                Me.columnnet_amount = New Global.System.Data.DataColumn("net_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnet_amount)
                Me.columnm_net_amount = New Global.System.Data.DataColumn("m_net_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnm_net_amount)
                Me.columnnet_sst_amount = New Global.System.Data.DataColumn("net_sst_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnet_sst_amount)
                Me.columnm_net_sst_amount = New Global.System.Data.DataColumn("m_net_sst_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnm_net_sst_amount)
                Me.columnunit = New Global.System.Data.DataColumn("unit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnunit)
                Me.columncurrency = New Global.System.Data.DataColumn("currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncurrency)
                Me.columncurrency_rate = New Global.System.Data.DataColumn("currency_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncurrency_rate)
                Me.columnm_currency_rate = New Global.System.Data.DataColumn("m_currency_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnm_currency_rate)
                Me.columnremark = New Global.System.Data.DataColumn("remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnremark)
                Me.columntype = New Global.System.Data.DataColumn("type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columntype)
                Me.columnworkflow_code = New Global.System.Data.DataColumn("workflow_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnworkflow_code)
                Me.columnref_no = New Global.System.Data.DataColumn("ref_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnref_no)
                Me.columnip_address = New Global.System.Data.DataColumn("ip_address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnip_address)
                ' OP_PK_ID, client_code, currency, remark and ref_no are the only columns that
                ' refuse DBNull; every other column may be left empty.
                Me.columnOP_PK_ID.AllowDBNull = false
                Me.columnOP_PK_ID.MaxLength = 19
                Me.columnUW_order_no.MaxLength = 50
                Me.columnclient_code.AllowDBNull = false
                Me.columnclient_code.MaxLength = 15
                ' Read-only columns can be set on a detached row, as the value-based Add does, but
                ' not changed once the row is in the table.
                Me.columnBFECode.ReadOnly = true
                Me.columnBFECode.MaxLength = 50
                Me.columnbranch.ReadOnly = true
                Me.columnbranch.MaxLength = 50
                Me.columnfund_id.ReadOnly = true
                Me.columnfund_id.MaxLength = 50
                Me.columnfund_currency.ReadOnly = true
                Me.columnfund_currency.MaxLength = 50
                Me.columnnav.ReadOnly = true
                Me.columnnet_amount.ReadOnly = true
                Me.columnm_net_amount.ReadOnly = true
                Me.columnnet_sst_amount.ReadOnly = true
                Me.columnm_net_sst_amount.ReadOnly = true
                Me.columnunit.ReadOnly = true
                Me.columncurrency.AllowDBNull = false
                Me.columncurrency.MaxLength = 3
                Me.columncurrency_rate.ReadOnly = true
                Me.columnm_currency_rate.ReadOnly = true
                Me.columnremark.AllowDBNull = false
                ' The maximum Integer value, so remark has no practical length limit while it
                ' still refuses DBNull.
                Me.columnremark.MaxLength = 2147483647
                Me.columntype.ReadOnly = true
                ' type takes at most 4 characters and workflow_code at most 10; longer strings are
                ' rejected when assigned.
                Me.columntype.MaxLength = 4
                Me.columnworkflow_code.ReadOnly = true
                Me.columnworkflow_code.MaxLength = 10
                Me.columnref_no.AllowDBNull = false
                Me.columnref_no.MaxLength = 20
                Me.columnip_address.ReadOnly = true
                Me.columnip_address.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that has the table's columns but is not yet in Rows; it
            ''' becomes part of the table only through AddSELDALIX_GetWrapFeeJournalEntriesRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_GetWrapFeeJournalEntriesRow() As SELDALIX_GetWrapFeeJournalEntriesRow
                Return CType(Me.NewRow,SELDALIX_GetWrapFeeJournalEntriesRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row created through NewRow or while loading comes from here. The casts to
                ' the typed row in NewSELDALIX_GetWrapFeeJournalEntriesRow and in the event
                ' overrides depend on it.
                Return New SELDALIX_GetWrapFeeJournalEntriesRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class the element type of this table's rows, so arrays it builds for
            ''' them use SELDALIX_GetWrapFeeJournalEntriesRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(SELDALIX_GetWrapFeeJournalEntriesRow)
            End Function
            
            ''' <summary>
            ''' The base handlers run first, so plain DataTable.RowChanged listeners are told before
            ''' the typed event is raised.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when a handler is attached, which skips creating
                ' the event argument when nothing listens.
                If (Not (Me.SELDALIX_GetWrapFeeJournalEntriesRowChangedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_GetWrapFeeJournalEntriesRowChanged(Me, New SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetWrapFeeJournalEntriesRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed; like the other three overrides, it wraps the base
            ''' event in a typed event argument that carries the cast row and the same action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.SELDALIX_GetWrapFeeJournalEntriesRowChangingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_GetWrapFeeJournalEntriesRowChanging(Me, New SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetWrapFeeJournalEntriesRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwards the base deleted notification to the typed Deleted event declared above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.SELDALIX_GetWrapFeeJournalEntriesRowDeletedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_GetWrapFeeJournalEntriesRowDeleted(Me, New SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetWrapFeeJournalEntriesRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwards the base deleting notification to the typed Deleting event declared above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.SELDALIX_GetWrapFeeJournalEntriesRowDeletingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_GetWrapFeeJournalEntriesRowDeleting(Me, New SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetWrapFeeJournalEntriesRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Unlike DataRow.Delete, Rows.Remove takes the row out of the collection at once
            ''' instead of leaving it in the Deleted state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSELDALIX_GetWrapFeeJournalEntriesRow(ByVal row As SELDALIX_GetWrapFeeJournalEntriesRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type for this table when it is serialized: a sequence that
            ''' allows any schema content and requires a diffgram element, plus two fixed attributes
            ''' naming the namespace and the table type. It also registers the DataSet schema in xs
            ''' unless an identical one is already present.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet is used only to read its namespace and its serializable schema;
                ' it holds no rows.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' Any number of elements from the XML Schema namespace may come first, and Lax
                ' processing validates them only where a matching declaration is known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded MaxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' Exactly one diffgram element is required by default MaxOccurs, so the serialized
                ' table carries its rows in diffgram form after the inline schema.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attribute values let a reader confirm the namespace and the table
                ' class the XML belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SELDALIX_GetWrapFeeJournalEntriesDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is compared against schemas already in the set so the same
                ' schema is not added twice for one target namespace.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When no schema with this target namespace exists yet, the comparison is skipped
                ' and the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1 and reused as the reference
                        ' for every candidate in the set.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each candidate is written, so bytes left over
                            ' from a longer earlier candidate cannot spill into the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte lengths cannot match, so the byte-by-byte
                            ' pass runs only when both streams have the same length.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are rewound above and read in step; the loop stops
                                ' at the end of s1 or at the first pair of bytes read that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, and the type is
                                ' returned without adding the schema; the Finally block still
                                ' closes both streams on this early return.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit path, including the early return and any exception
                        ' thrown while writing schemas.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema in the set with this target namespace matched byte for
                ' byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class SELDALIX_GenerateEODManualJournalDataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_GenerateEODManualJournalRow)
            
            ''' <summary>
            ''' The eleven column fields are private and are exposed only through the read-only
            ''' Column properties below; the constructors are what set them.
            ''' </summary>
            Private columnGLKey As Global.System.Data.DataColumn
            
            Private columnJournalID As Global.System.Data.DataColumn
            
            Private columnGLCode As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqCurrencyCode As Global.System.Data.DataColumn
            
            Private columnAccDate As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            Private columnAmount As Global.System.Data.DataColumn
            
            Private columnbranch As Global.System.Data.DataColumn
            
            Private columnFundCurrency As Global.System.Data.DataColumn
            
            Private columnUnitPricingFlag As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Names the table SELDALIX_GenerateEODManualJournal and builds its columns; this is
            ''' also the constructor a CreateInstance override would call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "SELDALIX_GenerateEODManualJournal"
                ' Column set-up runs between BeginInit and EndInit so the table finishes
                ' initialising only after all columns exist.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another table; it reads table.DataSet, so the
            ''' source table must belong to a DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Only an explicit difference from the DataSet is copied, so a table that follows
                ' its DataSet's setting keeps following it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by name, e.g. "en-US" against "en-US", and copied only when
                ' the names differ.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' The namespace is copied only when the source overrides its DataSet's namespace.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, even when they equal the
                ' defaults.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is rebuilt from serialized data; the base constructor restores
            ''' the table from info.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' The private column fields are not restored by the base constructor, so InitVars
                ' must run after it.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the DataColumn object itself, useful for DataRow indexers and for setting
            ''' column properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLKeyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGLKey
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property JournalIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnJournalID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGLCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property branchColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnbranch
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitPricingFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitPricingFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Same value as Rows.Count; Browsable(false) keeps it out of designer property grids.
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
            ''' Casts the base row to the typed row; the cast holds as long as rows are created
            ''' through NewRowFromBuilder, and an index outside 0 to Count - 1 makes Rows(index)
            ''' throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GenerateEODManualJournalRow
                Get
                    Return CType(Me.Rows(index),SELDALIX_GenerateEODManualJournalRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
