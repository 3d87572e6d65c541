Option Strict Off
Option Explicit On

Namespace RS_Lodgement
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _AgentChargeCodeCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of _AgentChargeCodeCalsavoRow)
        
        Private columnqChargeCode As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnMaximum As Global.System.Data.DataColumn
        
        Private columnMinimum As Global.System.Data.DataColumn
        
        Private columnFixAmt1 As Global.System.Data.DataColumn
        
        Private columnThresholdAmt1 As Global.System.Data.DataColumn
        
        Private columnChargeRate1 As Global.System.Data.DataColumn
        
        Private columnFixAmt2 As Global.System.Data.DataColumn
        
        Private columnThresholdAmt2 As Global.System.Data.DataColumn
        
        Private columnChargeRate2 As Global.System.Data.DataColumn
        
        Private columnFixAmt3 As Global.System.Data.DataColumn
        
        Private columnThresholdAmt3 As Global.System.Data.DataColumn
        
        Private columnChargeRate3 As Global.System.Data.DataColumn
        
        Private columnFixAmt4 As Global.System.Data.DataColumn
        
        Private columnThresholdAmt4 As Global.System.Data.DataColumn
        
        Private columnChargeRate4 As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgentChargeCodeCalsavoRowDeleted As _AgentChargeCodeCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_AgentChargeCodeCalsavoRow(ByVal row As _AgentChargeCodeCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_AgentChargeCodeCalsavoRow(ByVal qChargeCode As String, ByVal Description As String, ByVal Maximum As Double, ByVal Minimum As Double, ByVal FixAmt1 As Decimal, ByVal ThresholdAmt1 As Decimal, ByVal ChargeRate1 As Double, ByVal FixAmt2 As Decimal, ByVal ThresholdAmt2 As Decimal, ByVal ChargeRate2 As Double, ByVal FixAmt3 As Decimal, ByVal ThresholdAmt3 As Decimal, ByVal ChargeRate3 As Double, ByVal FixAmt4 As Decimal, ByVal ThresholdAmt4 As Decimal, ByVal ChargeRate4 As Double, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _AgentChargeCodeCalsavoRow
            Dim row As _AgentChargeCodeCalsavoRow = CType(Me.NewRow,_AgentChargeCodeCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qChargeCode, Description, Maximum, Minimum, FixAmt1, ThresholdAmt1, ChargeRate1, FixAmt2, ThresholdAmt2, ChargeRate2, FixAmt3, ThresholdAmt3, ChargeRate3, FixAmt4, ThresholdAmt4, ChargeRate4, KeyInBy, KeyInDate}
            row.ItemArray = columnValuesArray
            Me.Rows.Add(row)
            Return row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqChargeCode(ByVal qChargeCode As String) As _AgentChargeCodeCalsavoRow
            Return CType(Me.Rows.Find(New Object() {qChargeCode}),_AgentChargeCodeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _AgentChargeCodeCalsavoDataTable = CType(MyBase.Clone,_AgentChargeCodeCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _AgentChargeCodeCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqChargeCode = MyBase.Columns("qChargeCode")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnMaximum = MyBase.Columns("Maximum")
            Me.columnMinimum = MyBase.Columns("Minimum")
            Me.columnFixAmt1 = MyBase.Columns("FixAmt1")
            Me.columnThresholdAmt1 = MyBase.Columns("ThresholdAmt1")
            Me.columnChargeRate1 = MyBase.Columns("ChargeRate1")
            Me.columnFixAmt2 = MyBase.Columns("FixAmt2")
            Me.columnThresholdAmt2 = MyBase.Columns("ThresholdAmt2")
            Me.columnChargeRate2 = MyBase.Columns("ChargeRate2")
            Me.columnFixAmt3 = MyBase.Columns("FixAmt3")
            Me.columnThresholdAmt3 = MyBase.Columns("ThresholdAmt3")
            Me.columnChargeRate3 = MyBase.Columns("ChargeRate3")
            Me.columnFixAmt4 = MyBase.Columns("FixAmt4")
            Me.columnThresholdAmt4 = MyBase.Columns("ThresholdAmt4")
            Me.columnChargeRate4 = MyBase.Columns("ChargeRate4")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqChargeCode = New Global.System.Data.DataColumn("qChargeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqChargeCode)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnMaximum = New Global.System.Data.DataColumn("Maximum", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaximum)
            Me.columnMinimum = New Global.System.Data.DataColumn("Minimum", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimum)
            Me.columnFixAmt1 = New Global.System.Data.DataColumn("FixAmt1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixAmt1)
            Me.columnThresholdAmt1 = New Global.System.Data.DataColumn("ThresholdAmt1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThresholdAmt1)
            Me.columnChargeRate1 = New Global.System.Data.DataColumn("ChargeRate1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargeRate1)
            Me.columnFixAmt2 = New Global.System.Data.DataColumn("FixAmt2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixAmt2)
            Me.columnThresholdAmt2 = New Global.System.Data.DataColumn("ThresholdAmt2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThresholdAmt2)
            Me.columnChargeRate2 = New Global.System.Data.DataColumn("ChargeRate2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargeRate2)
            Me.columnFixAmt3 = New Global.System.Data.DataColumn("FixAmt3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixAmt3)
            Me.columnThresholdAmt3 = New Global.System.Data.DataColumn("ThresholdAmt3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThresholdAmt3)
            Me.columnChargeRate3 = New Global.System.Data.DataColumn("ChargeRate3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargeRate3)
            Me.columnFixAmt4 = New Global.System.Data.DataColumn("FixAmt4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixAmt4)
            Me.columnThresholdAmt4 = New Global.System.Data.DataColumn("ThresholdAmt4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThresholdAmt4)
            Me.columnChargeRate4 = New Global.System.Data.DataColumn("ChargeRate4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargeRate4)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqChargeCode}, true))
            Me.columnqChargeCode.AllowDBNull = false
            Me.columnqChargeCode.Unique = true
            Me.columnqChargeCode.MaxLength = 5
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 500
            Me.columnMaximum.AllowDBNull = false
            Me.columnMinimum.AllowDBNull = false
            Me.columnFixAmt1.AllowDBNull = false
            Me.columnThresholdAmt1.AllowDBNull = false
            Me.columnChargeRate1.AllowDBNull = false
            Me.columnFixAmt2.AllowDBNull = false
            Me.columnThresholdAmt2.AllowDBNull = false
            Me.columnChargeRate2.AllowDBNull = false
            Me.columnFixAmt3.AllowDBNull = false
            Me.columnThresholdAmt3.AllowDBNull = false
            Me.columnChargeRate3.AllowDBNull = false
            Me.columnFixAmt4.AllowDBNull = false
            Me.columnThresholdAmt4.AllowDBNull = false
            Me.columnChargeRate4.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_AgentChargeCodeCalsavoRow() As _AgentChargeCodeCalsavoRow
            Return CType(Me.NewRow,_AgentChargeCodeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _AgentChargeCodeCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_AgentChargeCodeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._AgentChargeCodeCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent _AgentChargeCodeCalsavoRowChanged(Me, New _AgentChargeCodeCalsavoRowChangeEvent(CType(e.Row,_AgentChargeCodeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._AgentChargeCodeCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent _AgentChargeCodeCalsavoRowChanging(Me, New _AgentChargeCodeCalsavoRowChangeEvent(CType(e.Row,_AgentChargeCodeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._AgentChargeCodeCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent _AgentChargeCodeCalsavoRowDeleted(Me, New _AgentChargeCodeCalsavoRowChangeEvent(CType(e.Row,_AgentChargeCodeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._AgentChargeCodeCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent _AgentChargeCodeCalsavoRowDeleting(Me, New _AgentChargeCodeCalsavoRowChangeEvent(CType(e.Row,_AgentChargeCodeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_AgentChargeCodeCalsavoRow(ByVal row As _AgentChargeCodeCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "_AgentChargeCodeCalsavoDataTable"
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
    Partial Public Class spCalcCapitalInjSalesChargeDataTable
        Inherits Global.System.Data.TypedTableBase(Of spCalcCapitalInjSalesChargeRow)
        
        Private columnSalesCharge As Global.System.Data.DataColumn
        
        Private columnSalesChargeTax As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spCalcCapitalInjSalesCharge"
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
        Public ReadOnly Property SalesChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SalesChargeTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesChargeTax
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As spCalcCapitalInjSalesChargeRow
            Get
                Return CType(Me.Rows(index),spCalcCapitalInjSalesChargeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCalcCapitalInjSalesChargeRowChanging As spCalcCapitalInjSalesChargeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCalcCapitalInjSalesChargeRowChanged As spCalcCapitalInjSalesChargeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCalcCapitalInjSalesChargeRowDeleting As spCalcCapitalInjSalesChargeRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
