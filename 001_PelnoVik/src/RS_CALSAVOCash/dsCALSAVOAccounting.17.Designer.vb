Option Strict Off
Option Explicit On

Namespace RS_CALSAVOCash
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOSettlementCodeCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOSettlementCodeCalsavoRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOSettlementCodeCalsavoRowChanging As aaDORDAVIOSettlementCodeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOSettlementCodeCalsavoRowChanged As aaDORDAVIOSettlementCodeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOSettlementCodeCalsavoRowDeleting As aaDORDAVIOSettlementCodeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOSettlementCodeCalsavoRowDeleted As aaDORDAVIOSettlementCodeCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOSettlementCodeCalsavoRow(ByVal row As aaDORDAVIOSettlementCodeCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOSettlementCodeCalsavoRow(ByVal qSettleCode As String, ByVal qSettleType As String, ByVal Description As String, ByVal BrokerageBasis As String, ByVal Maximum As Double, ByVal MaximumLS As Double, ByVal Minimum As Double, ByVal MinimumLS As Double, ByVal Fix1 As Double, ByVal Amt1 As Double, ByVal Rate1 As Double, ByVal Fix2 As Double, ByVal Amt2 As Double, ByVal Rate2 As Double, ByVal Fix3 As Double, ByVal Amt3 As Double, ByVal Rate3 As Double, ByVal Fix4 As Double, ByVal Amt4 As Double, ByVal Rate4 As Double, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOSettlementCodeCalsavoRow
            Dim rowaaDORDAVIOSettlementCodeCalsavoRow As aaDORDAVIOSettlementCodeCalsavoRow = CType(Me.NewRow,aaDORDAVIOSettlementCodeCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qSettleCode, qSettleType, Description, BrokerageBasis, Maximum, MaximumLS, Minimum, MinimumLS, Fix1, Amt1, Rate1, Fix2, Amt2, Rate2, Fix3, Amt3, Rate3, Fix4, Amt4, Rate4, KeyInDate, KeyInBy}
            rowaaDORDAVIOSettlementCodeCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIOSettlementCodeCalsavoRow)
            Return rowaaDORDAVIOSettlementCodeCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqSettleCode(ByVal qSettleCode As String) As aaDORDAVIOSettlementCodeCalsavoRow
            Return CType(Me.Rows.Find(New Object() {qSettleCode}),aaDORDAVIOSettlementCodeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDORDAVIOSettlementCodeCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOSettlementCodeCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOSettlementCodeCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqSettleCode = MyBase.Columns("qSettleCode")
            Me.columnqSettleType = MyBase.Columns("qSettleType")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnBrokerageBasis = MyBase.Columns("BrokerageBasis")
            Me.columnMaximum = MyBase.Columns("Maximum")
            Me.columnMaximumLS = MyBase.Columns("MaximumLS")
            Me.columnMinimum = MyBase.Columns("Minimum")
            Me.columnMinimumLS = MyBase.Columns("MinimumLS")
            Me.columnFix1 = MyBase.Columns("Fix1")
            Me.columnAmt1 = MyBase.Columns("Amt1")
            Me.columnRate1 = MyBase.Columns("Rate1")
            Me.columnFix2 = MyBase.Columns("Fix2")
            Me.columnAmt2 = MyBase.Columns("Amt2")
            Me.columnRate2 = MyBase.Columns("Rate2")
            Me.columnFix3 = MyBase.Columns("Fix3")
            Me.columnAmt3 = MyBase.Columns("Amt3")
            Me.columnRate3 = MyBase.Columns("Rate3")
            Me.columnFix4 = MyBase.Columns("Fix4")
            Me.columnAmt4 = MyBase.Columns("Amt4")
            Me.columnRate4 = MyBase.Columns("Rate4")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqSettleCode = New Global.System.Data.DataColumn("qSettleCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqSettleCode)
            Me.columnqSettleType = New Global.System.Data.DataColumn("qSettleType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqSettleType)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnBrokerageBasis = New Global.System.Data.DataColumn("BrokerageBasis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerageBasis)
            Me.columnMaximum = New Global.System.Data.DataColumn("Maximum", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaximum)
            Me.columnMaximumLS = New Global.System.Data.DataColumn("MaximumLS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaximumLS)
            Me.columnMinimum = New Global.System.Data.DataColumn("Minimum", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimum)
            Me.columnMinimumLS = New Global.System.Data.DataColumn("MinimumLS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumLS)
            Me.columnFix1 = New Global.System.Data.DataColumn("Fix1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFix1)
            Me.columnAmt1 = New Global.System.Data.DataColumn("Amt1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmt1)
            Me.columnRate1 = New Global.System.Data.DataColumn("Rate1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate1)
            Me.columnFix2 = New Global.System.Data.DataColumn("Fix2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFix2)
            Me.columnAmt2 = New Global.System.Data.DataColumn("Amt2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmt2)
            Me.columnRate2 = New Global.System.Data.DataColumn("Rate2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate2)
            Me.columnFix3 = New Global.System.Data.DataColumn("Fix3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFix3)
            Me.columnAmt3 = New Global.System.Data.DataColumn("Amt3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmt3)
            Me.columnRate3 = New Global.System.Data.DataColumn("Rate3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate3)
            Me.columnFix4 = New Global.System.Data.DataColumn("Fix4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFix4)
            Me.columnAmt4 = New Global.System.Data.DataColumn("Amt4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmt4)
            Me.columnRate4 = New Global.System.Data.DataColumn("Rate4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate4)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqSettleCode}, true))
            Me.columnqSettleCode.AllowDBNull = false
            Me.columnqSettleCode.Unique = true
            Me.columnqSettleCode.MaxLength = 5
            Me.columnqSettleType.AllowDBNull = false
            Me.columnqSettleType.MaxLength = 3
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 500
            Me.columnBrokerageBasis.AllowDBNull = false
            Me.columnBrokerageBasis.MaxLength = 1
            Me.columnMaximum.AllowDBNull = false
            Me.columnMaximumLS.AllowDBNull = false
            Me.columnMinimum.AllowDBNull = false
            Me.columnMinimumLS.AllowDBNull = false
            Me.columnFix1.AllowDBNull = false
            Me.columnAmt1.AllowDBNull = false
            Me.columnRate1.AllowDBNull = false
            Me.columnFix2.AllowDBNull = false
            Me.columnAmt2.AllowDBNull = false
            Me.columnRate2.AllowDBNull = false
            Me.columnFix3.AllowDBNull = false
            Me.columnAmt3.AllowDBNull = false
            Me.columnRate3.AllowDBNull = false
            Me.columnFix4.AllowDBNull = false
            Me.columnAmt4.AllowDBNull = false
            Me.columnRate4.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOSettlementCodeCalsavoRow() As aaDORDAVIOSettlementCodeCalsavoRow
            Return CType(Me.NewRow,aaDORDAVIOSettlementCodeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOSettlementCodeCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOSettlementCodeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOSettlementCodeCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOSettlementCodeCalsavoRowChanged(Me, New aaDORDAVIOSettlementCodeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSettlementCodeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOSettlementCodeCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOSettlementCodeCalsavoRowChanging(Me, New aaDORDAVIOSettlementCodeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSettlementCodeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOSettlementCodeCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOSettlementCodeCalsavoRowDeleted(Me, New aaDORDAVIOSettlementCodeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSettlementCodeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOSettlementCodeCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOSettlementCodeCalsavoRowDeleting(Me, New aaDORDAVIOSettlementCodeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSettlementCodeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOSettlementCodeCalsavoRow(ByVal row As aaDORDAVIOSettlementCodeCalsavoRow)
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
            attribute2.FixedValue = "aaDORDAVIOSettlementCodeCalsavoDataTable"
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
    Partial Public Class sp_GetGLItemCodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GetGLItemCodeRow)
        
        Private columnqGLCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_GetGLItemCode"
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
        Public ReadOnly Property qGLCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqGLCode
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetGLItemCodeRow
            Get
                Return CType(Me.Rows(index),sp_GetGLItemCodeRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
