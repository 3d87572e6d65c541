Option Strict Off
Option Explicit On

Namespace RS_Lodgement
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class v_AgentAccountHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of v_AgentAccountHstRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProAgyBo = New DsProAgyBo()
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
            attribute2.FixedValue = "v_AgentAccountHstDataTable"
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
    Partial Public Class v_AgentOverrideHistoryDataTable
        Inherits Global.System.Data.TypedTableBase(Of v_AgentOverrideHistoryRow)
        
        Private columnCloseDate As Global.System.Data.DataColumn
        
        Private columnqAgentcode As Global.System.Data.DataColumn
        
        Private columnqSubAgentcode As Global.System.Data.DataColumn
        
        Private columnqCommAssetClass As Global.System.Data.DataColumn
        
        Private columnCurrency As Global.System.Data.DataColumn
        
        Private columnCovenantCode As Global.System.Data.DataColumn
        
        Private columnCovenantLevel As Global.System.Data.DataColumn
        
        Private columnSubAgentSales As Global.System.Data.DataColumn
        
        Private columnTotalSalesComm As Global.System.Data.DataColumn
        
        Private columnTotalSalesCommTax As Global.System.Data.DataColumn
        
        Private columnSubAgentSalesComm As Global.System.Data.DataColumn
        
        Private columnSubAgentSalesCommTax As Global.System.Data.DataColumn
        
        Private columnOverrideRate As Global.System.Data.DataColumn
        
        Private columnOverrideComm As Global.System.Data.DataColumn
        
        Private columnOverrideCommTax As Global.System.Data.DataColumn
        
        Private columnAccountCAT As Global.System.Data.DataColumn
        
        Private columnqOverrideID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "v_AgentOverrideHistory"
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
        Public ReadOnly Property CloseDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAgentcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qSubAgentcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqSubAgentcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCommAssetClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCommAssetClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CovenantCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCovenantCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CovenantLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCovenantLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubAgentSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAgentSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalSalesCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalSalesComm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalSalesCommTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalSalesCommTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubAgentSalesCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAgentSalesComm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubAgentSalesCommTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAgentSalesCommTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OverrideRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverrideRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OverrideCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverrideComm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OverrideCommTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverrideCommTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountCATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountCAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qOverrideIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqOverrideID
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As v_AgentOverrideHistoryRow
            Get
                Return CType(Me.Rows(index),v_AgentOverrideHistoryRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event v_AgentOverrideHistoryRowChanging As v_AgentOverrideHistoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event v_AgentOverrideHistoryRowChanged As v_AgentOverrideHistoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event v_AgentOverrideHistoryRowDeleting As v_AgentOverrideHistoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event v_AgentOverrideHistoryRowDeleted As v_AgentOverrideHistoryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addv_AgentOverrideHistoryRow(ByVal row As v_AgentOverrideHistoryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addv_AgentOverrideHistoryRow(ByVal CloseDate As Date, ByVal qAgentcode As String, ByVal qSubAgentcode As String, ByVal qCommAssetClass As String, ByVal Currency As String, ByVal CovenantCode As String, ByVal CovenantLevel As Short, ByVal SubAgentSales As Decimal, ByVal TotalSalesComm As Decimal, ByVal TotalSalesCommTax As Decimal, ByVal SubAgentSalesComm As Decimal, ByVal SubAgentSalesCommTax As Decimal, ByVal OverrideRate As Double, ByVal OverrideComm As Decimal, ByVal OverrideCommTax As Decimal, ByVal AccountCAT As String, ByVal qOverrideID As String) As v_AgentOverrideHistoryRow
            Dim rowv_AgentOverrideHistoryRow As v_AgentOverrideHistoryRow = CType(Me.NewRow,v_AgentOverrideHistoryRow)
            Dim columnValuesArray() As Object = New Object() {CloseDate, qAgentcode, qSubAgentcode, qCommAssetClass, Currency, CovenantCode, CovenantLevel, SubAgentSales, TotalSalesComm, TotalSalesCommTax, SubAgentSalesComm, SubAgentSalesCommTax, OverrideRate, OverrideComm, OverrideCommTax, AccountCAT, qOverrideID}
            rowv_AgentOverrideHistoryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowv_AgentOverrideHistoryRow)
            Return rowv_AgentOverrideHistoryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqOverrideID(ByVal qOverrideID As String) As v_AgentOverrideHistoryRow
            Return CType(Me.Rows.Find(New Object() {qOverrideID}),v_AgentOverrideHistoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As v_AgentOverrideHistoryDataTable = CType(MyBase.Clone,v_AgentOverrideHistoryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New v_AgentOverrideHistoryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCloseDate = MyBase.Columns("CloseDate")
            Me.columnqAgentcode = MyBase.Columns("qAgentcode")
            Me.columnqSubAgentcode = MyBase.Columns("qSubAgentcode")
            Me.columnqCommAssetClass = MyBase.Columns("qCommAssetClass")
            Me.columnCurrency = MyBase.Columns("Currency")
            Me.columnCovenantCode = MyBase.Columns("CovenantCode")
            Me.columnCovenantLevel = MyBase.Columns("CovenantLevel")
            Me.columnSubAgentSales = MyBase.Columns("SubAgentSales")
            Me.columnTotalSalesComm = MyBase.Columns("TotalSalesComm")
            Me.columnTotalSalesCommTax = MyBase.Columns("TotalSalesCommTax")
            Me.columnSubAgentSalesComm = MyBase.Columns("SubAgentSalesComm")
            Me.columnSubAgentSalesCommTax = MyBase.Columns("SubAgentSalesCommTax")
            Me.columnOverrideRate = MyBase.Columns("OverrideRate")
            Me.columnOverrideComm = MyBase.Columns("OverrideComm")
            Me.columnOverrideCommTax = MyBase.Columns("OverrideCommTax")
            Me.columnAccountCAT = MyBase.Columns("AccountCAT")
            Me.columnqOverrideID = MyBase.Columns("qOverrideID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCloseDate = New Global.System.Data.DataColumn("CloseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseDate)
            Me.columnqAgentcode = New Global.System.Data.DataColumn("qAgentcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentcode)
            Me.columnqSubAgentcode = New Global.System.Data.DataColumn("qSubAgentcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqSubAgentcode)
            Me.columnqCommAssetClass = New Global.System.Data.DataColumn("qCommAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCommAssetClass)
            Me.columnCurrency = New Global.System.Data.DataColumn("Currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrency)
            Me.columnCovenantCode = New Global.System.Data.DataColumn("CovenantCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCovenantCode)
            Me.columnCovenantLevel = New Global.System.Data.DataColumn("CovenantLevel", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCovenantLevel)
            Me.columnSubAgentSales = New Global.System.Data.DataColumn("SubAgentSales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubAgentSales)
            Me.columnTotalSalesComm = New Global.System.Data.DataColumn("TotalSalesComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalSalesComm)
            Me.columnTotalSalesCommTax = New Global.System.Data.DataColumn("TotalSalesCommTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalSalesCommTax)
            Me.columnSubAgentSalesComm = New Global.System.Data.DataColumn("SubAgentSalesComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubAgentSalesComm)
            Me.columnSubAgentSalesCommTax = New Global.System.Data.DataColumn("SubAgentSalesCommTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubAgentSalesCommTax)
            Me.columnOverrideRate = New Global.System.Data.DataColumn("OverrideRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverrideRate)
            Me.columnOverrideComm = New Global.System.Data.DataColumn("OverrideComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverrideComm)
            Me.columnOverrideCommTax = New Global.System.Data.DataColumn("OverrideCommTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverrideCommTax)
            Me.columnAccountCAT = New Global.System.Data.DataColumn("AccountCAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountCAT)
            Me.columnqOverrideID = New Global.System.Data.DataColumn("qOverrideID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqOverrideID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqOverrideID}, true))
            Me.columnCloseDate.AllowDBNull = false
            Me.columnqAgentcode.AllowDBNull = false
            Me.columnqAgentcode.MaxLength = 15
            Me.columnqSubAgentcode.AllowDBNull = false
            Me.columnqSubAgentcode.MaxLength = 15
            Me.columnqCommAssetClass.AllowDBNull = false
            Me.columnqCommAssetClass.MaxLength = 10
            Me.columnCurrency.AllowDBNull = false
            Me.columnCurrency.MaxLength = 3
            Me.columnCovenantCode.AllowDBNull = false
            Me.columnCovenantCode.MaxLength = 100
            Me.columnCovenantLevel.AllowDBNull = false
            Me.columnSubAgentSales.AllowDBNull = false
            Me.columnTotalSalesComm.AllowDBNull = false
            Me.columnTotalSalesCommTax.AllowDBNull = false
            Me.columnSubAgentSalesComm.AllowDBNull = false
            Me.columnSubAgentSalesCommTax.AllowDBNull = false
            Me.columnOverrideRate.AllowDBNull = false
            Me.columnOverrideComm.AllowDBNull = false
            Me.columnOverrideCommTax.AllowDBNull = false
            Me.columnAccountCAT.AllowDBNull = false
            Me.columnAccountCAT.MaxLength = 100
            Me.columnqOverrideID.AllowDBNull = false
            Me.columnqOverrideID.Unique = true
            Me.columnqOverrideID.MaxLength = 25
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newv_AgentOverrideHistoryRow() As v_AgentOverrideHistoryRow
            Return CType(Me.NewRow,v_AgentOverrideHistoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New v_AgentOverrideHistoryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(v_AgentOverrideHistoryRow)
        End Function
        
    End Class
    
End Class
End Namespace
