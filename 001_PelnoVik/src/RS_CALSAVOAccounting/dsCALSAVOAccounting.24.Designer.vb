Option Strict Off
Option Explicit On

Namespace RS_CALSAVOAccounting
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowDeleted As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow(ByVal row As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow(ByVal EOMDate As Date, ByVal qFundCode As String, ByVal FundCurrency As String, ByVal WrapFee As Decimal, ByVal WrapFeeRate As Double, ByVal WrapFeePayDate As Date, ByVal WrapFeePayFlag As String, ByVal WrapFeePostDate As Date, ByVal qAgentCode As String, ByVal FullSetOff As Short, ByVal WrapFeeSetOffBal As Decimal, ByVal WrapFeeTax As Decimal) As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow
            Dim rowpvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow = CType(Me.NewRow,pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow)
            Dim columnValuesArray() As Object = New Object() {EOMDate, qFundCode, FundCurrency, WrapFee, WrapFeeRate, WrapFeePayDate, WrapFeePayFlag, WrapFeePostDate, qAgentCode, FullSetOff, WrapFeeSetOffBal, WrapFeeTax}
            rowpvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow)
            Return rowpvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByEOMDateqFundCode(ByVal EOMDate As Date, ByVal qFundCode As String) As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow
            Return CType(Me.Rows.Find(New Object() {EOMDate, qFundCode}),pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable = CType(MyBase.Clone,pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEOMDate = MyBase.Columns("EOMDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnFundCurrency = MyBase.Columns("FundCurrency")
            Me.columnWrapFee = MyBase.Columns("WrapFee")
            Me.columnWrapFeeRate = MyBase.Columns("WrapFeeRate")
            Me.columnWrapFeePayDate = MyBase.Columns("WrapFeePayDate")
            Me.columnWrapFeePayFlag = MyBase.Columns("WrapFeePayFlag")
            Me.columnWrapFeePostDate = MyBase.Columns("WrapFeePostDate")
            Me.columnqAgentCode = MyBase.Columns("qAgentCode")
            Me.columnFullSetOff = MyBase.Columns("FullSetOff")
            Me.columnWrapFeeSetOffBal = MyBase.Columns("WrapFeeSetOffBal")
            Me.columnWrapFeeTax = MyBase.Columns("WrapFeeTax")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEOMDate = New Global.System.Data.DataColumn("EOMDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEOMDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCurrency)
            Me.columnWrapFee = New Global.System.Data.DataColumn("WrapFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFee)
            Me.columnWrapFeeRate = New Global.System.Data.DataColumn("WrapFeeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFeeRate)
            Me.columnWrapFeePayDate = New Global.System.Data.DataColumn("WrapFeePayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFeePayDate)
            Me.columnWrapFeePayFlag = New Global.System.Data.DataColumn("WrapFeePayFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFeePayFlag)
            Me.columnWrapFeePostDate = New Global.System.Data.DataColumn("WrapFeePostDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFeePostDate)
            Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnFullSetOff = New Global.System.Data.DataColumn("FullSetOff", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullSetOff)
            Me.columnWrapFeeSetOffBal = New Global.System.Data.DataColumn("WrapFeeSetOffBal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFeeSetOffBal)
            Me.columnWrapFeeTax = New Global.System.Data.DataColumn("WrapFeeTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFeeTax)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEOMDate, Me.columnqFundCode}, true))
            Me.columnEOMDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundCurrency.AllowDBNull = false
            Me.columnFundCurrency.MaxLength = 3
            Me.columnWrapFee.AllowDBNull = false
            Me.columnWrapFeeRate.AllowDBNull = false
            Me.columnWrapFeePayDate.AllowDBNull = false
            Me.columnWrapFeePayFlag.ReadOnly = true
            Me.columnWrapFeePayFlag.MaxLength = 17
            Me.columnWrapFeePostDate.AllowDBNull = false
            Me.columnqAgentCode.AllowDBNull = false
            Me.columnqAgentCode.MaxLength = 15
            Me.columnFullSetOff.AllowDBNull = false
            Me.columnWrapFeeSetOffBal.AllowDBNull = false
            Me.columnWrapFeeTax.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow() As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow
            Return CType(Me.NewRow,pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChangedEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChanged(Me, New pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChangingEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChanging(Me, New pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowDeletedEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowDeleted(Me, New pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowDeletingEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowDeleting(Me, New pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow(ByVal row As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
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
            attribute2.FixedValue = "pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable"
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
    Partial Public Class spAutoWrapFeeSetOffDataTable
        Inherits Global.System.Data.TypedTableBase(Of spAutoWrapFeeSetOffRow)
        
        Private columnMinRollDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spAutoWrapFeeSetOff"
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
        Public ReadOnly Property MinRollDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinRollDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As spAutoWrapFeeSetOffRow
            Get
                Return CType(Me.Rows(index),spAutoWrapFeeSetOffRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spAutoWrapFeeSetOffRowChanging As spAutoWrapFeeSetOffRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spAutoWrapFeeSetOffRowChanged As spAutoWrapFeeSetOffRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spAutoWrapFeeSetOffRowDeleting As spAutoWrapFeeSetOffRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
