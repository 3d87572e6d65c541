' Defines two typed result tables nested inside the DsProGenBo DataSet, each holding rows of its
' own typed row class. The first table's InitClass builds a fixed schema of 25 columns (17 String,
' 7 Decimal, 1 Date), with length, null and read-only rules. Rows reach the caller through NewRow
' and NewRowFromBuilder as the typed row class, so the casts in its factory method and event
' overrides hold. Base row events are forwarded as typed events, and GetTypedTableSchema supplies
' the XML schema when the table is serialized. The second table adds the constructors, a count, a
' typed indexer, typed events and an Add method.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_WelneRio
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class sp_SELDALIXGenerateTrnClientHoldingEODDataTable
        Inherits TypedTableBase(Of sp_SELDALIXGenerateTrnClientHoldingEODRow)
        
        
        
        
        
        ''' <summary>
        ''' Builds every column and then applies the constraints, so it has to run before any row
        ''' exists. Adding a column after rows are present would give those rows an empty value in
        ''' it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, which fixes their ordinals and so the positions in
            ' a row's ItemArray. For example, holding_no is ordinal 0 and unit is ordinal 11.
            Me.columnholding_no = New DataColumn("holding_no", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnholding_no)
            Me.columnholding_date = New DataColumn("holding_date", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnholding_date)
            Me.columnclient_code = New DataColumn("client_code", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_code)
            Me.columnbranch = New DataColumn("branch", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbranch)
            Me.columnBFECode = New DataColumn("BFECode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFECode)
            Me.columnBFESubCode = New DataColumn("BFESubCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFESubCode)
            Me.columnfund_id = New DataColumn("fund_id", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfund_id)
            Me.columndividend_instruction = New DataColumn("dividend_instruction", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndividend_instruction)
            Me.columnpayment_mode_code = New DataColumn("payment_mode_code", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayment_mode_code)
            Me.columnportfolio_code = New DataColumn("portfolio_code", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnportfolio_code)
            Me.columnfund_sub_acc = New DataColumn("fund_sub_acc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfund_sub_acc)
            ' These seven amount and unit columns are Decimal, so a value assigned to them must
            ' convert to Decimal. Text that cannot be parsed fails when it is stored.
            Me.columnunit = New DataColumn("unit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit)
            Me.columnentitled_unit = New DataColumn("entitled_unit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentitled_unit)
            Me.columnaverage_nav = New DataColumn("average_nav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaverage_nav)
            Me.columnm_average_nav = New DataColumn("m_average_nav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_average_nav)
            Me.columntotal_inv_unit = New DataColumn("total_inv_unit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_inv_unit)
            Me.columntotal_inv_amount = New DataColumn("total_inv_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_inv_amount)
            Me.columnm_total_inv_amount = New DataColumn("m_total_inv_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_total_inv_amount)
            Me.columncreated_by = New DataColumn("created_by", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreated_by)
            ' created_at is the only Date column, while updated_at further down is a String
            ' column, so the two compare and sort differently.
            Me.columncreated_at = New DataColumn("created_at", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreated_at)
            Me.columncreated_ip = New DataColumn("created_ip", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreated_ip)
            Me.columnupdated_by = New DataColumn("updated_by", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupdated_by)
            Me.columnupdated_at = New DataColumn("updated_at", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupdated_at)
            Me.columnupdated_ip = New DataColumn("updated_ip", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupdated_ip)
            Me.columnparcel_id = New DataColumn("parcel_id", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcel_id)
            ' ReadOnly rejects assignments through the row once it belongs to the table. MaxLength
            ' rejects any string longer than the limit, so a 16-character client_code fails
            ' against the limit of 15 set below.
            Me.columnholding_no.ReadOnly = true
            Me.columnholding_no.MaxLength = 73
            Me.columnholding_date.ReadOnly = true
            Me.columnholding_date.MaxLength = 8
            ' With AllowDBNull false, client_code, BFECode and fund_id must hold a value before a
            ' row is added, or the add throws.
            Me.columnclient_code.AllowDBNull = false
            Me.columnclient_code.MaxLength = 15
            ' branch, client_code, BFECode and fund_id are the only columns left editable. Of
            ' these, branch alone may also stay null.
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
            ' The Decimal and Date columns get no MaxLength, because that limit applies only to
            ' string columns.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_SELDALIXGenerateTrnClientHoldingEODRow() As sp_SELDALIXGenerateTrnClientHoldingEODRow
            ' NewRow creates a detached row that already carries the column defaults. The caller
            ' still has to fill it and add it to the table, and the cast succeeds because
            ' NewRowFromBuilder builds this row class.
            Return CType(Me.NewRow,sp_SELDALIXGenerateTrnClientHoldingEODRow)
        End Function
        
        ''' <summary>
        ''' Building the typed row here is what makes NewRow return
        ''' sp_SELDALIXGenerateTrnClientHoldingEODRow. The cast in the factory method and the casts
        ''' in the event overrides rely on it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New sp_SELDALIXGenerateTrnClientHoldingEODRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports to the DataTable base the same row class that NewRowFromBuilder creates, so
        ''' typed row arrays built by the base match the rows it holds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(sp_SELDALIXGenerateTrnClientHoldingEODRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call runs first so that the ordinary RowChanged handlers on the DataTable
            ' fire before the typed event.
            MyBase.OnRowChanged(e)
            ' The test reads the event's backing field and skips building the typed event
            ' arguments when no handler is attached. e.Action tells handlers which kind of change
            ' occurred.
            If (Not (Me.sp_SELDALIXGenerateTrnClientHoldingEODRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_SELDALIXGenerateTrnClientHoldingEODRowChanged(Me, New sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientHoldingEODRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Changing fires before the edit is committed, so a handler that throws here stops the
            ' change.
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_SELDALIXGenerateTrnClientHoldingEODRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_SELDALIXGenerateTrnClientHoldingEODRowChanging(Me, New sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientHoldingEODRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By the time Deleted fires the row is in the Deleted state, so handlers that read its
            ' current values will fail.
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_SELDALIXGenerateTrnClientHoldingEODRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_SELDALIXGenerateTrnClientHoldingEODRowDeleted(Me, New sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientHoldingEODRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Deleting fires while the row's values are still readable, which makes it the place
            ' to inspect a row before it goes.
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_SELDALIXGenerateTrnClientHoldingEODRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_SELDALIXGenerateTrnClientHoldingEODRowDeleting(Me, New sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientHoldingEODRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_SELDALIXGenerateTrnClientHoldingEODRow(ByVal row As sp_SELDALIXGenerateTrnClientHoldingEODRow)
            ' Rows.Remove drops the row from the collection instead of marking it Deleted, so a
            ' later adapter update sees no delete for it.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds the complex type that stands for this table in an XML schema and makes sure
            ' the set xs contains the DataSet's schema without an identical copy being added
            ' twice.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            Dim ds As DsProGenBo = New DsProGenBo
            ' The first wildcard accepts zero or more elements from the XML Schema namespace, so
            ' an inline schema may appear. Lax processing validates them only when a definition is
            ' known.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            ' The second wildcard needs at least one element from the diffgram namespace, which
            ' carries the row data.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' The fixed attribute values tie this type to the DataSet namespace and to this
            ' table's class name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_SELDALIXGenerateTrnClientHoldingEODDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison runs only when xs already holds a schema for the same target
            ' namespace. Otherwise the schema is added straight away.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes from a longer, earlier
                        ' candidate from remaining at the end.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first as a cheap filter. If s1 holds 480 bytes and
                        ' s2 holds 512, that candidate is skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the end of s1 or at the
                            ' first pair of bytes that differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the loop has consumed all of s1, the type is returned without
                            ' calling xs.Add.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed even when writing or reading a schema throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when no matching schema was found, including the case where the
            ' namespace is present with different content.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateDataTable
        Inherits TypedTableBase(Of sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The default constructor fixes the table name and wraps InitClass in BeginInit and
            ' EndInit, so the table is set up as one initialization.
            Me.TableName = "sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' The table passed in must belong to a DataSet, because its settings are compared with
            ' that DataSet's. Only settings that differ are copied, so the rest are inherited from
            ' whichever DataSet later holds this table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString text, so two cultures with the same name
            ' count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied. No columns or rows are copied from the
            ' source table.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the table from the serialized data, and InitVars then
            ' runs against that restored content.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Count mirrors Rows.Count, so deleted rows that have not yet been accepted are
                ' still counted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow
            Get
                ' An index outside 0 to Count minus 1 throws from Rows. Every stored row is this
                ' typed class, so the cast holds.
                Return CType(Me.Rows(index),sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events share one handler type and match the base RowChanging, RowChanged,
        ''' RowDeleting and RowDeleted events.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChanging As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChanged As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowDeleting As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowDeleted As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow(ByVal row As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow)
            ' Adding a row that already belongs to this or another table, or one that breaks a
            ' column constraint, throws from Rows.Add.
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace
