' Defines two typed in-memory tables, nested in the DsProGenBo dataset, that hold stored-procedure
' result sets as strongly typed rows. The first table builds its 25 columns in a fixed order and
' sets their types, length limits, nullability and read-only flags. It forwards the base DataTable
' row events to its own typed events, and it can describe itself to XML serialization as a schema
' type. The second table supplies the construction paths (new, copied from an existing table, and
' restored from serialized state), plus indexed access and row adding. Rows are always created
' through the base NewRow, which calls NewRowFromBuilder, so every row in either table is of its
' typed row class.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RS_CashService
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class sp_SELDALIXGenerateTrnClientHoldingEODDataTable
        Inherits TypedTableBase(Of sp_SELDALIXGenerateTrnClientHoldingEODRow)
        
        ''' <summary>
        ''' Each column reference is held in a field so that InitClass can add the column first and
        ''' set its constraints afterwards, without looking it up by name.
        ''' </summary>
        Private columnholding_no As DataColumn
        
        Private columnholding_date As DataColumn
        
        Private columnclient_code As DataColumn
        
        Private columnbranch As DataColumn
        
        Private columnBFECode As DataColumn
        
        Private columnBFESubCode As DataColumn
        
        Private columnfund_id As DataColumn
        
        Private columndividend_instruction As DataColumn
        
        Private columnpayment_mode_code As DataColumn
        
        Private columnportfolio_code As DataColumn
        
        Private columnfund_sub_acc As DataColumn
        
        ''' <summary>
        ''' The unit, NAV and investment amount columns are typed Decimal, so assigned values
        ''' convert to Decimal rather than being stored as text.
        ''' </summary>
        Private columnunit As DataColumn
        
        Private columnentitled_unit As DataColumn
        
        Private columnaverage_nav As DataColumn
        
        Private columnm_average_nav As DataColumn
        
        Private columntotal_inv_unit As DataColumn
        
        Private columntotal_inv_amount As DataColumn
        
        Private columnm_total_inv_amount As DataColumn
        
        Private columncreated_by As DataColumn
        
        ''' <summary>
        ''' created_at is typed Date, so it holds a date-and-time value rather than a string.
        ''' </summary>
        Private columncreated_at As DataColumn
        
        Private columncreated_ip As DataColumn
        
        Private columnupdated_by As DataColumn
        
        ''' <summary>
        ''' updated_at is typed String, unlike created_at, so its values are compared and sorted as
        ''' text.
        ''' </summary>
        Private columnupdated_at As DataColumn
        
        Private columnupdated_ip As DataColumn
        
        Private columnparcel_id As DataColumn
        
        ''' <summary>
        ''' The typed events below are raised from the OnRow overrides only when at least one
        ''' handler is attached. Handlers receive the table and a typed argument carrying the row
        ''' and the DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_SELDALIXGenerateTrnClientHoldingEODRowChanging As sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_SELDALIXGenerateTrnClientHoldingEODRowChanged As sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_SELDALIXGenerateTrnClientHoldingEODRowDeleting As sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_SELDALIXGenerateTrnClientHoldingEODRowDeleted As sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEventHandler
        
        ''' <summary>
        ''' Adds every column first and then applies constraints. The order of the Add calls fixes
        ''' each column's ordinal, so any positional fill or ItemArray assignment must follow this
        ''' same order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' A Nothing expression means values are stored rather than computed.
            ' MappingType.Element makes XML output write each value as a child element of the row.
            Me.columnholding_no = New DataColumn("holding_no", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnholding_no)
            Me.columnholding_date = New DataColumn("holding_date", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnholding_date)
            Me.columnclient_code = New DataColumn("client_code", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnclient_code)
            Me.columnbranch = New DataColumn("branch", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbranch)
            Me.columnBFECode = New DataColumn("BFECode", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBFECode)
            Me.columnBFESubCode = New DataColumn("BFESubCode", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBFESubCode)
            Me.columnfund_id = New DataColumn("fund_id", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnfund_id)
            Me.columndividend_instruction = New DataColumn("dividend_instruction", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndividend_instruction)
            Me.columnpayment_mode_code = New DataColumn("payment_mode_code", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnpayment_mode_code)
            Me.columnportfolio_code = New DataColumn("portfolio_code", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnportfolio_code)
            Me.columnfund_sub_acc = New DataColumn("fund_sub_acc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnfund_sub_acc)
            Me.columnunit = New DataColumn("unit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnunit)
            Me.columnentitled_unit = New DataColumn("entitled_unit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnentitled_unit)
            Me.columnaverage_nav = New DataColumn("average_nav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnaverage_nav)
            Me.columnm_average_nav = New DataColumn("m_average_nav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnm_average_nav)
            Me.columntotal_inv_unit = New DataColumn("total_inv_unit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntotal_inv_unit)
            Me.columntotal_inv_amount = New DataColumn("total_inv_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntotal_inv_amount)
            Me.columnm_total_inv_amount = New DataColumn("m_total_inv_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnm_total_inv_amount)
            Me.columncreated_by = New DataColumn("created_by", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncreated_by)
            Me.columncreated_at = New DataColumn("created_at", GetType(Date), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncreated_at)
            Me.columncreated_ip = New DataColumn("created_ip", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncreated_ip)
            Me.columnupdated_by = New DataColumn("updated_by", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnupdated_by)
            Me.columnupdated_at = New DataColumn("updated_at", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnupdated_at)
            Me.columnupdated_ip = New DataColumn("updated_ip", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnupdated_ip)
            Me.columnparcel_id = New DataColumn("parcel_id", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnparcel_id)
            ' A ReadOnly column rejects assignment once its row is in the table, with a
            ' ReadOnlyException, so its values are expected to arrive when the table is filled or
            ' loaded.
            Me.columnholding_no.ReadOnly = true
            ' MaxLength rejects longer strings with an ArgumentException. For example, a
            ' 74-character holding_no fails, while 73 characters are accepted.
            Me.columnholding_no.MaxLength = 73
            Me.columnholding_date.ReadOnly = true
            Me.columnholding_date.MaxLength = 8
            ' client_code, BFECode and fund_id are the only columns that refuse DBNull. Adding a
            ' row with any of them unset raises a NoNullAllowedException.
            Me.columnclient_code.AllowDBNull = false
            Me.columnclient_code.MaxLength = 15
            ' branch has no ReadOnly or AllowDBNull setting, so together with client_code, BFECode
            ' and fund_id it is one of the four columns that callers can edit after a row is
            ' added.
            Me.columnbranch.MaxLength = 50
            Me.columnBFECode.AllowDBNull = false
            Me.columnBFECode.MaxLength = 15
            Me.columnBFESubCode.ReadOnly = true
            ' A MaxLength of 1 allows at most a single character in this column. The same limit is
            ' set on dividend_instruction, portfolio_code, fund_sub_acc, updated_by, updated_at
            ' and updated_ip.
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
            ' The Decimal columns get only a read-only flag, with no length limit, because
            ' MaxLength governs string columns.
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
        ''' Returns a detached row that already has this table's columns and defaults. It is not
        ''' part of the table until it is passed to Rows.Add. The cast always succeeds because
        ''' NewRowFromBuilder builds the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Newsp_SELDALIXGenerateTrnClientHoldingEODRow() As sp_SELDALIXGenerateTrnClientHoldingEODRow
            Return CType(Me.NewRow,sp_SELDALIXGenerateTrnClientHoldingEODRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this override whenever it needs a row, including from NewRow and
        ''' during fills, so every stored row is the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New sp_SELDALIXGenerateTrnClientHoldingEODRow(builder)
        End Function
        
        ''' <summary>
        ''' The base table uses this type when it creates typed row arrays, for example from Select.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_SELDALIXGenerateTrnClientHoldingEODRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so plain RowChanged subscribers see the change before typed
        ''' subscribers do. The cast of e.Row relies on every row having come from
        ''' NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_SELDALIXGenerateTrnClientHoldingEODRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_SELDALIXGenerateTrnClientHoldingEODRowChanged(Me, New sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientHoldingEODRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is committed. An exception thrown by a typed Changing handler
        ''' propagates out of the edit that caused it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_SELDALIXGenerateTrnClientHoldingEODRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_SELDALIXGenerateTrnClientHoldingEODRowChanging(Me, New sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientHoldingEODRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this runs, the row's current values are no longer available. Handlers
        ''' reading fields must ask for the Original version or they get a
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_SELDALIXGenerateTrnClientHoldingEODRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_SELDALIXGenerateTrnClientHoldingEODRowDeleted(Me, New sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientHoldingEODRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked deleted, so handlers can still read its current values
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_SELDALIXGenerateTrnClientHoldingEODRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_SELDALIXGenerateTrnClientHoldingEODRowDeleting(Me, New sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientHoldingEODRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row entirely, unlike Delete, which only marks it as Deleted. A
        ''' removed row therefore leaves no pending deletion for a later adapter update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Removesp_SELDALIXGenerateTrnClientHoldingEODRow(ByVal row As sp_SELDALIXGenerateTrnClientHoldingEODRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Describes the table to XML serialization as a complex type made of any XML Schema
        ''' content followed by a diffgram. It also makes sure the owning dataset's schema is
        ''' present in xs, adding it at most once per identical copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A separate dataset instance is created only to read its namespace and its
            ' serializable schema. No data from it is used.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first particle allows zero up to an unbounded number of elements from the XML
            ' Schema namespace. Lax processing validates them only where a matching definition is
            ' known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The diffgram particle must appear at least once. Its MaxOccurs keeps the default of
            ' one.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' The two fixed attributes carry the dataset namespace and the table type name, so a
            ' reader of the schema can map it back to this class.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_SELDALIXGenerateTrnClientHoldingEODDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Checks for an existing schema with the same target namespace. If one is found, the
            ' loop below compares each candidate byte for byte with this dataset's schema, and a
            ' match means nothing new is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated before each write.
                        ' Otherwise an earlier schema's bytes would remain and skew the
                        ' comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are checked first as a cheap rejection. Schemas whose
                        ' sizes differ cannot match, so only same-size candidates are compared
                        ' byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams in step while bytes agree. The s1 end test
                            ' comes first, so ReadByte is never called past the end of the data.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 reaching its end means every byte matched. For example, with two
                            ' 500-byte schemas that differ at byte 40, the loop stops at position
                            ' 40 and the next candidate is tried instead.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return on a match.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the namespace, or none identical to this one. In
            ' the second case a second schema with the same target namespace is added.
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
        Inherits TypedTableBase(Of sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow)
        
        ''' <summary>
        ''' TableName is set before InitClass runs. BeginInit and EndInit bracket the column setup
        ''' so that the table completes its initialization in one step at EndInit.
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
        ''' Copies naming and settings from an existing table but not its columns or rows.
        ''' table.DataSet is dereferenced, so the source table must belong to a dataset or a
        ''' NullReferenceException follows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Each setting is copied only where the source table differs from its dataset.
            ' Unchanged properties therefore keep inheriting from whichever dataset this table
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names. For example, a table using th-TH inside
            ' a dataset using en-US gets th-TH copied, while matching names leave Locale
            ' inherited.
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
        ''' The base constructor restores the columns and rows from the serialized data. InitVars
        ''' then runs against those restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Browsable(false) hides this property from designer property grids. Its value always
        ''' equals Rows.Count.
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
        ''' The index is zero-based and passed straight to Rows, so an out-of-range index throws
        ''' there. The cast holds because rows are always built as the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow
            Get
                Return CType(Me.Rows(index),sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events are declared for handlers to attach to, each delivering the row and
        ''' the action for the matching base event.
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
        ''' Rows.Add enforces the column constraints and raises the Changing and Changed events with
        ''' the Add action. It throws if the row already belongs to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub Addsp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow(ByVal row As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace
