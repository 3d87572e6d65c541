Option Strict Off
Option Explicit On

Namespace RS_MatchingEngine
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_MstClntFBankDataTable
        Inherits Global.System.Data.TypedTableBase(Of SELDALIX_MstClntFBankRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SELDALIX_MstClntFBankRowDeletingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_MstClntFBankRowDeleting(Me, New SELDALIX_MstClntFBankRowChangeEvent(CType(e.Row,SELDALIX_MstClntFBankRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSELDALIX_MstClntFBankRow(ByVal row As SELDALIX_MstClntFBankRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenFo = New DsProGenFo()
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
            attribute2.FixedValue = "SELDALIX_MstClntFBankDataTable"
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
    Partial Public Class SELDALIX_TrnTrustDataTable
        Inherits Global.System.Data.TypedTableBase(Of SELDALIX_TrnTrustRow)
        
        Private columntrust_no As Global.System.Data.DataColumn
        
        Private columnclient_code As Global.System.Data.DataColumn
        
        Private columnbranch As Global.System.Data.DataColumn
        
        Private columnBFECode As Global.System.Data.DataColumn
        
        Private columnBFESubCode As Global.System.Data.DataColumn
        
        Private columngross_amount As Global.System.Data.DataColumn
        
        Private columnos_gross_amount As Global.System.Data.DataColumn
        
        Private columnnett_amount As Global.System.Data.DataColumn
        
        Private columnos_nett_amount As Global.System.Data.DataColumn
        
        Private columnm_gross_amount As Global.System.Data.DataColumn
        
        Private columnm_os_gross_amount As Global.System.Data.DataColumn
        
        Private columnm_nett_amount As Global.System.Data.DataColumn
        
        Private columnm_os_nett_amount As Global.System.Data.DataColumn
        
        Private columncurrency As Global.System.Data.DataColumn
        
        Private columncreated_by As Global.System.Data.DataColumn
        
        Private columncreated_at As Global.System.Data.DataColumn
        
        Private columncreated_ip As Global.System.Data.DataColumn
        
        Private columnupdated_by As Global.System.Data.DataColumn
        
        Private columnupdated_at As Global.System.Data.DataColumn
        
        Private columnupdated_ip As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SELDALIX_TrnTrust"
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property trust_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrust_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property client_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_code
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
        Public ReadOnly Property BFECodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFECode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFESubCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFESubCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property gross_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngross_amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property os_gross_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnos_gross_amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nett_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnett_amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property os_nett_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnos_nett_amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property m_gross_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_gross_amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property m_os_gross_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_os_gross_amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property m_nett_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_nett_amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property m_os_nett_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_os_nett_amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property currencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property created_byColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncreated_by
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property created_atColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncreated_at
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property created_ipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncreated_ip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property updated_byColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnupdated_by
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property updated_atColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnupdated_at
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property updated_ipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnupdated_ip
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_TrnTrustRow
            Get
                Return CType(Me.Rows(index),SELDALIX_TrnTrustRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_TrnTrustRowChanging As SELDALIX_TrnTrustRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_TrnTrustRowChanged As SELDALIX_TrnTrustRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_TrnTrustRowDeleting As SELDALIX_TrnTrustRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_TrnTrustRowDeleted As SELDALIX_TrnTrustRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSELDALIX_TrnTrustRow(ByVal row As SELDALIX_TrnTrustRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSELDALIX_TrnTrustRow( _
                    ByVal trust_no As String,  _
                    ByVal client_code As String,  _
                    ByVal branch As String,  _
                    ByVal BFECode As String,  _
                    ByVal BFESubCode As String,  _
                    ByVal gross_amount As Integer,  _
                    ByVal os_gross_amount As Integer,  _
                    ByVal nett_amount As Decimal,  _
                    ByVal os_nett_amount As Decimal,  _
                    ByVal m_gross_amount As Integer,  _
                    ByVal m_os_gross_amount As Integer,  _
                    ByVal m_nett_amount As Decimal,  _
                    ByVal m_os_nett_amount As Decimal,  _
                    ByVal currency As String,  _
                    ByVal created_by As String,  _
                    ByVal created_at As Date,  _
                    ByVal created_ip As String,  _
                    ByVal updated_by As String,  _
                    ByVal updated_at As Date,  _
                    ByVal updated_ip As String) As SELDALIX_TrnTrustRow
            Dim rowSELDALIX_TrnTrustRow As SELDALIX_TrnTrustRow = CType(Me.NewRow,SELDALIX_TrnTrustRow)
            Dim columnValuesArray() As Object = New Object() {trust_no, client_code, branch, BFECode, BFESubCode, gross_amount, os_gross_amount, nett_amount, os_nett_amount, m_gross_amount, m_os_gross_amount, m_nett_amount, m_os_nett_amount, currency, created_by, created_at, created_ip, updated_by, updated_at, updated_ip}
            rowSELDALIX_TrnTrustRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSELDALIX_TrnTrustRow)
            Return rowSELDALIX_TrnTrustRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SELDALIX_TrnTrustDataTable = CType(MyBase.Clone,SELDALIX_TrnTrustDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SELDALIX_TrnTrustDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntrust_no = MyBase.Columns("trust_no")
            Me.columnclient_code = MyBase.Columns("client_code")
            Me.columnbranch = MyBase.Columns("branch")
            Me.columnBFECode = MyBase.Columns("BFECode")
            Me.columnBFESubCode = MyBase.Columns("BFESubCode")
            Me.columngross_amount = MyBase.Columns("gross_amount")
            Me.columnos_gross_amount = MyBase.Columns("os_gross_amount")
            Me.columnnett_amount = MyBase.Columns("nett_amount")
            Me.columnos_nett_amount = MyBase.Columns("os_nett_amount")
            Me.columnm_gross_amount = MyBase.Columns("m_gross_amount")
            Me.columnm_os_gross_amount = MyBase.Columns("m_os_gross_amount")
            Me.columnm_nett_amount = MyBase.Columns("m_nett_amount")
            Me.columnm_os_nett_amount = MyBase.Columns("m_os_nett_amount")
            Me.columncurrency = MyBase.Columns("currency")
            Me.columncreated_by = MyBase.Columns("created_by")
            Me.columncreated_at = MyBase.Columns("created_at")
            Me.columncreated_ip = MyBase.Columns("created_ip")
            Me.columnupdated_by = MyBase.Columns("updated_by")
            Me.columnupdated_at = MyBase.Columns("updated_at")
            Me.columnupdated_ip = MyBase.Columns("updated_ip")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columntrust_no = New Global.System.Data.DataColumn("trust_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrust_no)
            Me.columnclient_code = New Global.System.Data.DataColumn("client_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_code)
            Me.columnbranch = New Global.System.Data.DataColumn("branch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbranch)
            Me.columnBFECode = New Global.System.Data.DataColumn("BFECode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFECode)
            Me.columnBFESubCode = New Global.System.Data.DataColumn("BFESubCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFESubCode)
            Me.columngross_amount = New Global.System.Data.DataColumn("gross_amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngross_amount)
            Me.columnos_gross_amount = New Global.System.Data.DataColumn("os_gross_amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnos_gross_amount)
            Me.columnnett_amount = New Global.System.Data.DataColumn("nett_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnett_amount)
            Me.columnos_nett_amount = New Global.System.Data.DataColumn("os_nett_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnos_nett_amount)
            Me.columnm_gross_amount = New Global.System.Data.DataColumn("m_gross_amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_gross_amount)
            Me.columnm_os_gross_amount = New Global.System.Data.DataColumn("m_os_gross_amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_os_gross_amount)
            Me.columnm_nett_amount = New Global.System.Data.DataColumn("m_nett_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_nett_amount)
            Me.columnm_os_nett_amount = New Global.System.Data.DataColumn("m_os_nett_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_os_nett_amount)
            Me.columncurrency = New Global.System.Data.DataColumn("currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrency)
            Me.columncreated_by = New Global.System.Data.DataColumn("created_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreated_by)
            Me.columncreated_at = New Global.System.Data.DataColumn("created_at", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreated_at)
            Me.columncreated_ip = New Global.System.Data.DataColumn("created_ip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreated_ip)
            Me.columnupdated_by = New Global.System.Data.DataColumn("updated_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupdated_by)
            Me.columnupdated_at = New Global.System.Data.DataColumn("updated_at", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupdated_at)
            Me.columnupdated_ip = New Global.System.Data.DataColumn("updated_ip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupdated_ip)
            Me.columntrust_no.ReadOnly = true
            Me.columntrust_no.MaxLength = 22
            Me.columnclient_code.ReadOnly = true
            Me.columnclient_code.MaxLength = 18
            Me.columnbranch.MaxLength = 50
            Me.columnBFECode.MaxLength = 50
            Me.columnBFESubCode.ReadOnly = true
            Me.columnBFESubCode.MaxLength = 1
            Me.columngross_amount.ReadOnly = true
            Me.columnos_gross_amount.ReadOnly = true
            Me.columnnett_amount.ReadOnly = true
            Me.columnos_nett_amount.ReadOnly = true
            Me.columnm_gross_amount.ReadOnly = true
            Me.columnm_os_gross_amount.ReadOnly = true
            Me.columnm_nett_amount.ReadOnly = true
            Me.columnm_os_nett_amount.ReadOnly = true
            Me.columncurrency.AllowDBNull = false
            Me.columncurrency.MaxLength = 3
            Me.columncreated_by.ReadOnly = true
            Me.columncreated_by.MaxLength = 3
            Me.columncreated_at.ReadOnly = true
            Me.columncreated_ip.ReadOnly = true
            Me.columncreated_ip.MaxLength = 1
            Me.columnupdated_by.ReadOnly = true
            Me.columnupdated_by.MaxLength = 1
            Me.columnupdated_at.ReadOnly = true
            Me.columnupdated_ip.ReadOnly = true
            Me.columnupdated_ip.MaxLength = 1
        End Sub
        
    End Class
    
End Class
End Namespace
