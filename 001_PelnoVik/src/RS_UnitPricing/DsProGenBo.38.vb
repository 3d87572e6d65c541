' Defines typed DataTable classes nested in the DsProGenBo DataSet: a holding table whose 25
' columns, constraints, typed row factory, row events and XML schema hook are set here, and a
' second table class with constructors, row access, events and an add method. In the holding
' table, InitClass builds and constrains the columns, and NewRow goes through NewRowFromBuilder so
' rows come back as the typed row class. Its four row change and delete notifications are
' forwarded as typed events after the base handlers run. GetTypedTableSchema describes a table as
' an XML type and adds the DataSet's schema to the caller's schema set unless an identical copy is
' already there. Option Strict Off lets implicit narrowing conversions compile throughout.
Option Strict Off
Option Explicit On

Namespace RS_UnitPricing
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_SELDALIXGenerateTrnClientHoldingEODDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_SELDALIXGenerateTrnClientHoldingEODRow)
        
        ''' <summary>
        ''' InitClass assigns every one of these fields before adding its column, so each field and
        ''' the table's Columns collection point at the same DataColumn object.
        ''' </summary>
        Private columnholding_no As Global.System.Data.DataColumn
        
        Private columnholding_date As Global.System.Data.DataColumn
        
        Private columnclient_code As Global.System.Data.DataColumn
        
        Private columnbranch As Global.System.Data.DataColumn
        
        Private columnBFECode As Global.System.Data.DataColumn
        
        Private columnBFESubCode As Global.System.Data.DataColumn
        
        Private columnfund_id As Global.System.Data.DataColumn
        
        Private columndividend_instruction As Global.System.Data.DataColumn
        
        Private columnpayment_mode_code As Global.System.Data.DataColumn
        
        Private columnportfolio_code As Global.System.Data.DataColumn
        
        Private columnfund_sub_acc As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' unit through m_total_inv_amount are the seven Decimal columns, and InitClass sets all of
        ''' them read-only.
        ''' </summary>
        Private columnunit As Global.System.Data.DataColumn
        
        Private columnentitled_unit As Global.System.Data.DataColumn
        
        Private columnaverage_nav As Global.System.Data.DataColumn
        
        Private columnm_average_nav As Global.System.Data.DataColumn
        
        Private columntotal_inv_unit As Global.System.Data.DataColumn
        
        Private columntotal_inv_amount As Global.System.Data.DataColumn
        
        Private columnm_total_inv_amount As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The six audit columns from created_by to updated_ip are all read-only; created_at is
        ''' typed Date, and the other five are String with short MaxLength caps.
        ''' </summary>
        Private columncreated_by As Global.System.Data.DataColumn
        
        Private columncreated_at As Global.System.Data.DataColumn
        
        Private columncreated_ip As Global.System.Data.DataColumn
        
        Private columnupdated_by As Global.System.Data.DataColumn
        
        Private columnupdated_at As Global.System.Data.DataColumn
        
        Private columnupdated_ip As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' parcel_id is the last column added, so it takes ordinal 24; it is read-only with a
        ''' 100-character cap.
        ''' </summary>
        Private columnparcel_id As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the schema in two passes. First each column is created and added, in the order
        ''' that fixes its ordinal (holding_no is 0, parcel_id is 24). Then read-only, null and
        ''' length rules are set on columns already in the collection. Reordering the Add calls
        ''' changes ordinals and so any index-based access to row values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' Each column passes Nothing as its expression, so it stores values instead of
            ' computing them. MappingType.Element makes XML output write the value as a child
            ' element rather than an attribute.
            Me.columnholding_no = New Global.System.Data.DataColumn("holding_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnholding_no)
            Me.columnholding_date = New Global.System.Data.DataColumn("holding_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnholding_date)
            Me.columnclient_code = New Global.System.Data.DataColumn("client_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_code)
            Me.columnbranch = New Global.System.Data.DataColumn("branch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbranch)
            Me.columnBFECode = New Global.System.Data.DataColumn("BFECode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFECode)
            Me.columnBFESubCode = New Global.System.Data.DataColumn("BFESubCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFESubCode)
            Me.columnfund_id = New Global.System.Data.DataColumn("fund_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfund_id)
            Me.columndividend_instruction = New Global.System.Data.DataColumn("dividend_instruction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndividend_instruction)
            Me.columnpayment_mode_code = New Global.System.Data.DataColumn("payment_mode_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayment_mode_code)
            Me.columnportfolio_code = New Global.System.Data.DataColumn("portfolio_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnportfolio_code)
            Me.columnfund_sub_acc = New Global.System.Data.DataColumn("fund_sub_acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfund_sub_acc)
            ' The numeric columns are Decimal, which keeps fractional unit and amount values exact
            ' in base ten; a value that cannot convert to Decimal fails when it is stored.
            Me.columnunit = New Global.System.Data.DataColumn("unit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit)
            Me.columnentitled_unit = New Global.System.Data.DataColumn("entitled_unit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentitled_unit)
            Me.columnaverage_nav = New Global.System.Data.DataColumn("average_nav", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaverage_nav)
            Me.columnm_average_nav = New Global.System.Data.DataColumn("m_average_nav", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_average_nav)
            Me.columntotal_inv_unit = New Global.System.Data.DataColumn("total_inv_unit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_inv_unit)
            Me.columntotal_inv_amount = New Global.System.Data.DataColumn("total_inv_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_inv_amount)
            Me.columnm_total_inv_amount = New Global.System.Data.DataColumn("m_total_inv_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_total_inv_amount)
            Me.columncreated_by = New Global.System.Data.DataColumn("created_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreated_by)
            ' created_at is the only Date column; every other non-Decimal column, including
            ' updated_at, is String.
            Me.columncreated_at = New Global.System.Data.DataColumn("created_at", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreated_at)
            Me.columncreated_ip = New Global.System.Data.DataColumn("created_ip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreated_ip)
            Me.columnupdated_by = New Global.System.Data.DataColumn("updated_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupdated_by)
            Me.columnupdated_at = New Global.System.Data.DataColumn("updated_at", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupdated_at)
            Me.columnupdated_ip = New Global.System.Data.DataColumn("updated_ip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupdated_ip)
            Me.columnparcel_id = New Global.System.Data.DataColumn("parcel_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcel_id)
            ' Read-only columns accept values while a row is still detached, but changing one on a
            ' row already in the table raises ReadOnlyException; only client_code, branch, BFECode
            ' and fund_id stay editable.
            Me.columnholding_no.ReadOnly = true
            ' MaxLength applies to String columns: storing a 74-character holding_no here raises
            ' an ArgumentException instead of truncating.
            Me.columnholding_no.MaxLength = 73
            Me.columnholding_date.ReadOnly = true
            Me.columnholding_date.MaxLength = 8
            ' client_code, BFECode and fund_id are the only columns that refuse DBNull; adding a
            ' row that leaves any of them unset raises NoNullAllowedException, while the other 22
            ' columns accept DBNull.
            Me.columnclient_code.AllowDBNull = false
            Me.columnclient_code.MaxLength = 15
            Me.columnbranch.MaxLength = 50
            Me.columnBFECode.AllowDBNull = false
            Me.columnBFECode.MaxLength = 15
            Me.columnBFESubCode.ReadOnly = true
            Me.columnBFESubCode.MaxLength = 1
            Me.columnfund_id.AllowDBNull = false
            Me.columnfund_id.MaxLength = 50
            Me.columndividend_instruction.ReadOnly = true
            Me.columndividend_instruction.MaxLength = 1
            Me.columnpayment_mode_code.ReadOnly = true
            Me.columnpayment_mode_code.MaxLength = 10
            Me.columnportfolio_code.ReadOnly = true
            Me.columnportfolio_code.MaxLength = 1
            Me.columnfund_sub_acc.ReadOnly = true
            Me.columnfund_sub_acc.MaxLength = 1
            ' The Decimal and Date columns get no MaxLength because that limit only applies to
            ' string data.
            Me.columnunit.ReadOnly = true
            Me.columnentitled_unit.ReadOnly = true
            Me.columnaverage_nav.ReadOnly = true
            Me.columnm_average_nav.ReadOnly = true
            Me.columntotal_inv_unit.ReadOnly = true
            Me.columntotal_inv_amount.ReadOnly = true
            Me.columnm_total_inv_amount.ReadOnly = true
            Me.columncreated_by.ReadOnly = true
            Me.columncreated_by.MaxLength = 3
            Me.columncreated_at.ReadOnly = true
            Me.columncreated_ip.ReadOnly = true
            Me.columncreated_ip.MaxLength = 2
            Me.columnupdated_by.ReadOnly = true
            Me.columnupdated_by.MaxLength = 1
            Me.columnupdated_at.ReadOnly = true
            Me.columnupdated_at.MaxLength = 1
            Me.columnupdated_ip.ReadOnly = true
            Me.columnupdated_ip.MaxLength = 1
            Me.columnparcel_id.ReadOnly = true
            Me.columnparcel_id.MaxLength = 100
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema; it is not in Rows until added, so
        ''' read-only columns can still be filled on it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Newsp_SELDALIXGenerateTrnClientHoldingEODRow() As sp_SELDALIXGenerateTrnClientHoldingEODRow
            ' The cast holds because NewRow builds its row through the NewRowFromBuilder override
            ' below.
            Return CType(Me.NewRow,sp_SELDALIXGenerateTrnClientHoldingEODRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this factory whenever it needs a row object, including from NewRow
        ''' and when rows are loaded, so rows in this table are the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_SELDALIXGenerateTrnClientHoldingEODRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class to use when it creates row arrays, such as the
        ''' results of Select, so those arrays can hold the typed rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_SELDALIXGenerateTrnClientHoldingEODRow)
        End Function
        
        ''' <summary>
        ''' Base RowChanged handlers run first, then the typed event fires with the same action and
        ''' the row cast to the typed class; the other three overrides keep the same order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sp_SELDALIXGenerateTrnClientHoldingEODRowChanged(Me, New sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientHoldingEODRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a change is applied; a handler on the typed event runs only after all base
        ''' RowChanging handlers have returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sp_SELDALIXGenerateTrnClientHoldingEODRowChanging(Me, New sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientHoldingEODRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' RowDeleted fires after the row is marked deleted, so typed handlers get a row whose
        ''' current values can no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sp_SELDALIXGenerateTrnClientHoldingEODRowDeleted(Me, New sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientHoldingEODRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' RowDeleting fires before the deletion, while the row's values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sp_SELDALIXGenerateTrnClientHoldingEODRowDeleting(Me, New sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientHoldingEODRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove drops the row from the collection outright, the same as Delete followed by
        ''' AcceptChanges, so no deleted row is left for a data adapter to send back to the
        ''' database.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Removesp_SELDALIXGenerateTrnClientHoldingEODRow(ByVal row As sp_SELDALIXGenerateTrnClientHoldingEODRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Returns an XML schema type describing a table of this class as an open sequence plus one
        ''' diffgram element, tagged with the DataSet namespace and this table's class name. As a
        ''' side effect it puts the DataSet's own schema into xs, skipping the Add when a schema
        ''' with the same serialized bytes is already stored under that namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DsProGenBo is created here only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard allows any number of elements from the XML Schema namespace:
            ' MinOccurs 0 and MaxOccurs Decimal.MaxValue, which the schema object model treats as
            ' unbounded; Lax validates them only where a declaration is found.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires an element from the diffgram namespace: MinOccurs is 1
            ' and MaxOccurs keeps its default of 1, so exactly one is expected.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed attribute values let a reader of the schema map the type back to the
            ' DataSet namespace and to this table class by name.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_SELDALIXGenerateTrnClientHoldingEODDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' GetSchemaSerializable returns the whole DataSet schema, and its TargetNamespace
            ' decides where it is looked up in xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs has nothing under that namespace, the comparison is skipped and the schema
            ' is added below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is written once; each candidate is then written into s2, which
                    ' SetLength(0) empties first so bytes from the previous candidate cannot
                    ' remain.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length count as different without reading any
                        ' bytes; for equal lengths both are rewound before the walk.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream while s1 has bytes left and the two
                            ' bytes read are equal; the loop body is empty because ReadByte itself
                            ' advances both positions.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the method returns
                            ' before the Add and xs does not get a second copy of the same schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return on a match.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no stored schema matched; if a different
            ' schema already shares the namespace, both then stay in xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow)
        
        ''' <summary>
        ''' Sets the table name, then wraps InitClass between BeginInit and EndInit so the column
        ''' setup is treated as one initialization step before the table is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table; table must belong to a DataSet,
        ''' because table.DataSet is read in each comparison. Columns and rows are not copied here,
        ''' and Prefix and MinimumCapacity are taken without any check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' DataSet's value, so an unset property keeps following this table's own DataSet.
            ' Example: a table with CaseSensitive True inside a DataSet set to False gets True set
            ' explicitly.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two CultureInfo objects for the
            ' same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used during deserialization: the base constructor restores the table from info, and
        ''' InitVars runs only after that, once the columns exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked deleted but not yet accepted;
        ''' Browsable(false) hides it from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer over Rows; the cast holds for rows created by this table, and an index
        ''' outside 0 to Count - 1 raises IndexOutOfRangeException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow
            Get
                Return CType(Me.Rows(index),sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four row events share one delegate type, which hands handlers the row as
        ''' sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow rather than a plain DataRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChanging As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChanged As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowDeleting As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowDeleted As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created by this table's NewRow; Rows.Add raises ArgumentException if the row
        ''' already belongs to this or another table, and column constraints are checked as it is
        ''' added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub Addsp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow(ByVal row As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace
