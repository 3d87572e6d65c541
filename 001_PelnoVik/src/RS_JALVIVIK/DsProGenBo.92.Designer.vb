Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_SELDALIXGenerateTrnClientHoldingEODDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_SELDALIXGenerateTrnClientHoldingEODRow)
        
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
        
        Private columnunit As Global.System.Data.DataColumn
        
        Private columnentitled_unit As Global.System.Data.DataColumn
        
        Private columnaverage_nav As Global.System.Data.DataColumn
        
        Private columnm_average_nav As Global.System.Data.DataColumn
        
        Private columntotal_inv_unit As Global.System.Data.DataColumn
        
        Private columntotal_inv_amount As Global.System.Data.DataColumn
        
        Private columnm_total_inv_amount As Global.System.Data.DataColumn
        
        Private columncreated_by As Global.System.Data.DataColumn
        
        Private columncreated_at As Global.System.Data.DataColumn
        
        Private columncreated_ip As Global.System.Data.DataColumn
        
        Private columnupdated_by As Global.System.Data.DataColumn
        
        Private columnupdated_at As Global.System.Data.DataColumn
        
        Private columnupdated_ip As Global.System.Data.DataColumn
        
        Private columnparcel_id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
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
            Me.columnholding_no.ReadOnly = true
            Me.columnholding_no.MaxLength = 73
            Me.columnholding_date.ReadOnly = true
            Me.columnholding_date.MaxLength = 8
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_SELDALIXGenerateTrnClientHoldingEODRow() As sp_SELDALIXGenerateTrnClientHoldingEODRow
            Return CType(Me.NewRow,sp_SELDALIXGenerateTrnClientHoldingEODRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_SELDALIXGenerateTrnClientHoldingEODRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_SELDALIXGenerateTrnClientHoldingEODRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_SELDALIXGenerateTrnClientHoldingEODRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_SELDALIXGenerateTrnClientHoldingEODRowChanged(Me, New sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientHoldingEODRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_SELDALIXGenerateTrnClientHoldingEODRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_SELDALIXGenerateTrnClientHoldingEODRowChanging(Me, New sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientHoldingEODRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_SELDALIXGenerateTrnClientHoldingEODRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_SELDALIXGenerateTrnClientHoldingEODRowDeleted(Me, New sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientHoldingEODRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_SELDALIXGenerateTrnClientHoldingEODRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_SELDALIXGenerateTrnClientHoldingEODRowDeleting(Me, New sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientHoldingEODRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_SELDALIXGenerateTrnClientHoldingEODRow(ByVal row As sp_SELDALIXGenerateTrnClientHoldingEODRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_SELDALIXGenerateTrnClientHoldingEODDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow
            Get
                Return CType(Me.Rows(index),sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChanging As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChanged As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowDeleting As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowDeleted As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow(ByVal row As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace
