Option Strict Off
Option Explicit On

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TrnClientBankDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrnClientBankRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTrnClientBankRow(ByVal Client_Bank_No As String, ByVal Client_Code As String, ByVal Branch As String, ByVal Bank_Acct_No As String, ByVal FPX_Bank_Code As String, ByVal Payment_Mode_Code As String, ByVal Payment_Curr_Code As String, ByVal New_IC As String, ByVal Old_IC As String, ByVal Email As String, ByVal Mobile As String, ByVal Old_IC_type As String, ByVal Client_Bank_Details_No As String, ByVal Max_Limit As String, ByVal Workflow_Code As String, ByVal Max_Frequency As String, ByVal Frequency_Type As String, ByVal Payment_No As String, ByVal Created_By As String, ByVal Created_At As Date, ByVal Created_IP As String, ByVal Updated_By As String, ByVal Updated_At As String, ByVal Updated_IP As String) As TrnClientBankRow
            Dim rowTrnClientBankRow As TrnClientBankRow = CType(Me.NewRow,TrnClientBankRow)
            Dim columnValuesArray() As Object = New Object() {Client_Bank_No, Client_Code, Branch, Bank_Acct_No, FPX_Bank_Code, Payment_Mode_Code, Payment_Curr_Code, New_IC, Old_IC, Email, Mobile, Old_IC_type, Client_Bank_Details_No, Max_Limit, Workflow_Code, Max_Frequency, Frequency_Type, Payment_No, Created_By, Created_At, Created_IP, Updated_By, Updated_At, Updated_IP}
            rowTrnClientBankRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrnClientBankRow)
            Return rowTrnClientBankRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrnClientBankDataTable = CType(MyBase.Clone,TrnClientBankDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrnClientBankDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnClient_Bank_No = MyBase.Columns("Client_Bank_No")
            Me.columnClient_Code = MyBase.Columns("Client_Code")
            Me.columnBranch = MyBase.Columns("Branch")
            Me.columnBank_Acct_No = MyBase.Columns("Bank_Acct_No")
            Me.columnFPX_Bank_Code = MyBase.Columns("FPX_Bank_Code")
            Me.columnPayment_Mode_Code = MyBase.Columns("Payment_Mode_Code")
            Me.columnPayment_Curr_Code = MyBase.Columns("Payment_Curr_Code")
            Me.columnNew_IC = MyBase.Columns("New_IC")
            Me.columnOld_IC = MyBase.Columns("Old_IC")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnMobile = MyBase.Columns("Mobile")
            Me.columnOld_IC_type = MyBase.Columns("Old_IC_type")
            Me.columnClient_Bank_Details_No = MyBase.Columns("Client_Bank_Details_No")
            Me.columnMax_Limit = MyBase.Columns("Max_Limit")
            Me.columnWorkflow_Code = MyBase.Columns("Workflow_Code")
            Me.columnMax_Frequency = MyBase.Columns("Max_Frequency")
            Me.columnFrequency_Type = MyBase.Columns("Frequency_Type")
            Me.columnPayment_No = MyBase.Columns("Payment_No")
            Me.columnCreated_By = MyBase.Columns("Created_By")
            Me.columnCreated_At = MyBase.Columns("Created_At")
            Me.columnCreated_IP = MyBase.Columns("Created_IP")
            Me.columnUpdated_By = MyBase.Columns("Updated_By")
            Me.columnUpdated_At = MyBase.Columns("Updated_At")
            Me.columnUpdated_IP = MyBase.Columns("Updated_IP")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnClient_Bank_No = New Global.System.Data.DataColumn("Client_Bank_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClient_Bank_No)
            Me.columnClient_Code = New Global.System.Data.DataColumn("Client_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClient_Code)
            Me.columnBranch = New Global.System.Data.DataColumn("Branch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranch)
            Me.columnBank_Acct_No = New Global.System.Data.DataColumn("Bank_Acct_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBank_Acct_No)
            Me.columnFPX_Bank_Code = New Global.System.Data.DataColumn("FPX_Bank_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPX_Bank_Code)
            Me.columnPayment_Mode_Code = New Global.System.Data.DataColumn("Payment_Mode_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayment_Mode_Code)
            Me.columnPayment_Curr_Code = New Global.System.Data.DataColumn("Payment_Curr_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayment_Curr_Code)
            Me.columnNew_IC = New Global.System.Data.DataColumn("New_IC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNew_IC)
            Me.columnOld_IC = New Global.System.Data.DataColumn("Old_IC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOld_IC)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnMobile = New Global.System.Data.DataColumn("Mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobile)
            Me.columnOld_IC_type = New Global.System.Data.DataColumn("Old_IC_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOld_IC_type)
            Me.columnClient_Bank_Details_No = New Global.System.Data.DataColumn("Client_Bank_Details_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClient_Bank_Details_No)
            Me.columnMax_Limit = New Global.System.Data.DataColumn("Max_Limit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMax_Limit)
            Me.columnWorkflow_Code = New Global.System.Data.DataColumn("Workflow_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkflow_Code)
            Me.columnMax_Frequency = New Global.System.Data.DataColumn("Max_Frequency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMax_Frequency)
            Me.columnFrequency_Type = New Global.System.Data.DataColumn("Frequency_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrequency_Type)
            Me.columnPayment_No = New Global.System.Data.DataColumn("Payment_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayment_No)
            Me.columnCreated_By = New Global.System.Data.DataColumn("Created_By", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated_By)
            Me.columnCreated_At = New Global.System.Data.DataColumn("Created_At", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated_At)
            Me.columnCreated_IP = New Global.System.Data.DataColumn("Created_IP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated_IP)
            Me.columnUpdated_By = New Global.System.Data.DataColumn("Updated_By", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated_By)
            Me.columnUpdated_At = New Global.System.Data.DataColumn("Updated_At", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated_At)
            Me.columnUpdated_IP = New Global.System.Data.DataColumn("Updated_IP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated_IP)
            Me.columnClient_Bank_No.AllowDBNull = false
            Me.columnClient_Bank_No.MaxLength = 20
            Me.columnClient_Code.AllowDBNull = false
            Me.columnClient_Code.MaxLength = 50
            Me.columnBranch.AllowDBNull = false
            Me.columnBranch.MaxLength = 50
            Me.columnBank_Acct_No.AllowDBNull = false
            Me.columnBank_Acct_No.MaxLength = 50
            Me.columnFPX_Bank_Code.AllowDBNull = false
            Me.columnFPX_Bank_Code.MaxLength = 50
            Me.columnPayment_Mode_Code.AllowDBNull = false
            Me.columnPayment_Mode_Code.MaxLength = 50
            Me.columnPayment_Curr_Code.AllowDBNull = false
            Me.columnPayment_Curr_Code.MaxLength = 50
            Me.columnNew_IC.AllowDBNull = false
            Me.columnNew_IC.MaxLength = 50
            Me.columnOld_IC.AllowDBNull = false
            Me.columnOld_IC.MaxLength = 50
            Me.columnEmail.AllowDBNull = false
            Me.columnEmail.MaxLength = 2147483647
            Me.columnMobile.AllowDBNull = false
            Me.columnMobile.MaxLength = 50
            Me.columnOld_IC_type.AllowDBNull = false
            Me.columnOld_IC_type.MaxLength = 50
            Me.columnClient_Bank_Details_No.AllowDBNull = false
            Me.columnClient_Bank_Details_No.MaxLength = 50
            Me.columnMax_Limit.AllowDBNull = false
            Me.columnMax_Limit.MaxLength = 50
            Me.columnWorkflow_Code.AllowDBNull = false
            Me.columnWorkflow_Code.MaxLength = 50
            Me.columnMax_Frequency.AllowDBNull = false
            Me.columnMax_Frequency.MaxLength = 50
            Me.columnFrequency_Type.AllowDBNull = false
            Me.columnFrequency_Type.MaxLength = 50
            Me.columnPayment_No.AllowDBNull = false
            Me.columnPayment_No.MaxLength = 50
            Me.columnCreated_By.AllowDBNull = false
            Me.columnCreated_By.MaxLength = 50
            Me.columnCreated_At.AllowDBNull = false
            Me.columnCreated_IP.AllowDBNull = false
            Me.columnCreated_IP.MaxLength = 50
            Me.columnUpdated_By.AllowDBNull = false
            Me.columnUpdated_By.MaxLength = 50
            Me.columnUpdated_At.AllowDBNull = false
            Me.columnUpdated_At.MaxLength = 50
            Me.columnUpdated_IP.AllowDBNull = false
            Me.columnUpdated_IP.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTrnClientBankRow() As TrnClientBankRow
            Return CType(Me.NewRow,TrnClientBankRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrnClientBankRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrnClientBankRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrnClientBankRowChangedEvent) Is Nothing) Then
                RaiseEvent TrnClientBankRowChanged(Me, New TrnClientBankRowChangeEvent(CType(e.Row,TrnClientBankRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrnClientBankRowChangingEvent) Is Nothing) Then
                RaiseEvent TrnClientBankRowChanging(Me, New TrnClientBankRowChangeEvent(CType(e.Row,TrnClientBankRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrnClientBankRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrnClientBankRowDeleted(Me, New TrnClientBankRowChangeEvent(CType(e.Row,TrnClientBankRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrnClientBankRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrnClientBankRowDeleting(Me, New TrnClientBankRowChangeEvent(CType(e.Row,TrnClientBankRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTrnClientBankRow(ByVal row As TrnClientBankRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProUTFFo = New DsProUTFFo()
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
            attribute2.FixedValue = "TrnClientBankDataTable"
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
    Partial Public Class TrnImportFileMapDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrnImportFileMapRow)
        
        Private columnImpFileGroupMapping As Global.System.Data.DataColumn
        
        Private columnImportFileGroup As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnImportFileType As Global.System.Data.DataColumn
        
        Private columnCre_ID As Global.System.Data.DataColumn
        
        Private columnAme_ID As Global.System.Data.DataColumn
        
        Private columnDateCreate As Global.System.Data.DataColumn
        
        Private columnDateUpdate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrnImportFileMap"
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
        Public ReadOnly Property ImpFileGroupMappingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpFileGroupMapping
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImportFileGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportFileGroup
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
        Public ReadOnly Property ImportFileTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportFileType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Cre_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCre_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Ame_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAme_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DateCreateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateCreate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DateUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateUpdate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrnImportFileMapRow
            Get
                Return CType(Me.Rows(index),TrnImportFileMapRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TrnImportFileMapRowChanging As TrnImportFileMapRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TrnImportFileMapRowChanged As TrnImportFileMapRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TrnImportFileMapRowDeleting As TrnImportFileMapRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
