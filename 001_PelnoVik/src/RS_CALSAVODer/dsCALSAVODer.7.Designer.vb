Option Strict Off
Option Explicit On

Namespace RS_CALSAVODer
Partial Public Class dsCALSAVODer
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDerEventMngtCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDerEventMngtCalsavoRow)
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnqUnderlyingCode As Global.System.Data.DataColumn
        
        Private columnqEventID As Global.System.Data.DataColumn
        
        Private columnPeriodNo As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnEndDate As Global.System.Data.DataColumn
        
        Private columnSettlementDate As Global.System.Data.DataColumn
        
        Private columnTradingDays As Global.System.Data.DataColumn
        
        Private columnFlStrikePricePerc As Global.System.Data.DataColumn
        
        Private columnFlStrikePrice As Global.System.Data.DataColumn
        
        Private columnFlCallStrikePricePerc As Global.System.Data.DataColumn
        
        Private columnFlCallStrikePrice As Global.System.Data.DataColumn
        
        Private columnFlKOPricePerc As Global.System.Data.DataColumn
        
        Private columnFlKOPrice As Global.System.Data.DataColumn
        
        Private columnFlKIPricePerc As Global.System.Data.DataColumn
        
        Private columnFlKIPrice As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlCallStrikePricePercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlCallStrikePricePerc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlCallStrikePriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlCallStrikePrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlKOPricePercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlKOPricePerc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlKOPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlKOPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlKIPricePercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlKIPricePerc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlKIPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlKIPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDerEventMngtCalsavoRow
            Get
                Return CType(Me.Rows(index),aaDerEventMngtCalsavoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDerEventMngtCalsavoRowChanging As aaDerEventMngtCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDerEventMngtCalsavoRowChanged As aaDerEventMngtCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDerEventMngtCalsavoRowDeleting As aaDerEventMngtCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDerEventMngtCalsavoRowDeleted As aaDerEventMngtCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDerEventMngtCalsavoRow(ByVal row As aaDerEventMngtCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDerEventMngtCalsavoRow(ByVal qStockCode As String, ByVal qUnderlyingCode As String, ByVal qEventID As String, ByVal PeriodNo As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal SettlementDate As Date, ByVal TradingDays As Integer, ByVal FlStrikePricePerc As Double, ByVal FlStrikePrice As Double, ByVal FlCallStrikePricePerc As Double, ByVal FlCallStrikePrice As Double, ByVal FlKOPricePerc As Double, ByVal FlKOPrice As Double, ByVal FlKIPricePerc As Double, ByVal FlKIPrice As Double, ByVal KeyInBy As String, ByVal KeyInDate As Date) As aaDerEventMngtCalsavoRow
            Dim aaDerEventMngtCalsavoRowaaDerEventMngtCalsavoRow As aaDerEventMngtCalsavoRow = CType(Me.NewRow,aaDerEventMngtCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qStockCode, qUnderlyingCode, qEventID, PeriodNo, StartDate, EndDate, SettlementDate, TradingDays, FlStrikePricePerc, FlStrikePrice, FlCallStrikePricePerc, FlCallStrikePrice, FlKOPricePerc, FlKOPrice, FlKIPricePerc, FlKIPrice, KeyInBy, KeyInDate}
            aaDerEventMngtCalsavoRowaaDerEventMngtCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(aaDerEventMngtCalsavoRowaaDerEventMngtCalsavoRow)
            Return aaDerEventMngtCalsavoRowaaDerEventMngtCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqStockCodeqUnderlyingCodeqEventIDPeriodNo(ByVal qStockCode As String, ByVal qUnderlyingCode As String, ByVal qEventID As String, ByVal PeriodNo As Integer) As aaDerEventMngtCalsavoRow
            Return CType(Me.Rows.Find(New Object() {qStockCode, qUnderlyingCode, qEventID, PeriodNo}),aaDerEventMngtCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDerEventMngtCalsavoDataTable = CType(MyBase.Clone,aaDerEventMngtCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDerEventMngtCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqUnderlyingCode = MyBase.Columns("qUnderlyingCode")
            Me.columnqEventID = MyBase.Columns("qEventID")
            Me.columnPeriodNo = MyBase.Columns("PeriodNo")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnEndDate = MyBase.Columns("EndDate")
            Me.columnSettlementDate = MyBase.Columns("SettlementDate")
            Me.columnTradingDays = MyBase.Columns("TradingDays")
            Me.columnFlStrikePricePerc = MyBase.Columns("FlStrikePricePerc")
            Me.columnFlStrikePrice = MyBase.Columns("FlStrikePrice")
            Me.columnFlCallStrikePricePerc = MyBase.Columns("FlCallStrikePricePerc")
            Me.columnFlCallStrikePrice = MyBase.Columns("FlCallStrikePrice")
            Me.columnFlKOPricePerc = MyBase.Columns("FlKOPricePerc")
            Me.columnFlKOPrice = MyBase.Columns("FlKOPrice")
            Me.columnFlKIPricePerc = MyBase.Columns("FlKIPricePerc")
            Me.columnFlKIPrice = MyBase.Columns("FlKIPrice")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqUnderlyingCode = New Global.System.Data.DataColumn("qUnderlyingCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUnderlyingCode)
            Me.columnqEventID = New Global.System.Data.DataColumn("qEventID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventID)
            Me.columnPeriodNo = New Global.System.Data.DataColumn("PeriodNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodNo)
            Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnEndDate = New Global.System.Data.DataColumn("EndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDate)
            Me.columnSettlementDate = New Global.System.Data.DataColumn("SettlementDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettlementDate)
            Me.columnTradingDays = New Global.System.Data.DataColumn("TradingDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradingDays)
            Me.columnFlStrikePricePerc = New Global.System.Data.DataColumn("FlStrikePricePerc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlStrikePricePerc)
            Me.columnFlStrikePrice = New Global.System.Data.DataColumn("FlStrikePrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlStrikePrice)
            Me.columnFlCallStrikePricePerc = New Global.System.Data.DataColumn("FlCallStrikePricePerc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlCallStrikePricePerc)
            Me.columnFlCallStrikePrice = New Global.System.Data.DataColumn("FlCallStrikePrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlCallStrikePrice)
            Me.columnFlKOPricePerc = New Global.System.Data.DataColumn("FlKOPricePerc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlKOPricePerc)
            Me.columnFlKOPrice = New Global.System.Data.DataColumn("FlKOPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlKOPrice)
            Me.columnFlKIPricePerc = New Global.System.Data.DataColumn("FlKIPricePerc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlKIPricePerc)
            Me.columnFlKIPrice = New Global.System.Data.DataColumn("FlKIPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlKIPrice)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqStockCode, Me.columnqUnderlyingCode, Me.columnqEventID, Me.columnPeriodNo}, true))
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnqUnderlyingCode.AllowDBNull = false
            Me.columnqUnderlyingCode.MaxLength = 50
            Me.columnqEventID.AllowDBNull = false
            Me.columnqEventID.MaxLength = 50
            Me.columnPeriodNo.AllowDBNull = false
            Me.columnStartDate.AllowDBNull = false
            Me.columnEndDate.AllowDBNull = false
            Me.columnSettlementDate.AllowDBNull = false
            Me.columnTradingDays.AllowDBNull = false
            Me.columnFlStrikePricePerc.AllowDBNull = false
            Me.columnFlStrikePrice.AllowDBNull = false
            Me.columnFlCallStrikePricePerc.AllowDBNull = false
            Me.columnFlCallStrikePrice.AllowDBNull = false
            Me.columnFlKOPricePerc.AllowDBNull = false
            Me.columnFlKOPrice.AllowDBNull = false
            Me.columnFlKIPricePerc.AllowDBNull = false
            Me.columnFlKIPrice.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDerEventMngtCalsavoRow() As aaDerEventMngtCalsavoRow
            Return CType(Me.NewRow,aaDerEventMngtCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDerEventMngtCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDerEventMngtCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDerEventMngtCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDerEventMngtCalsavoRowChanged(Me, New aaDerEventMngtCalsavoRowChangeEvent(CType(e.Row,aaDerEventMngtCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDerEventMngtCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDerEventMngtCalsavoRowChanging(Me, New aaDerEventMngtCalsavoRowChangeEvent(CType(e.Row,aaDerEventMngtCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDerEventMngtCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDerEventMngtCalsavoRowDeleted(Me, New aaDerEventMngtCalsavoRowChangeEvent(CType(e.Row,aaDerEventMngtCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDerEventMngtCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDerEventMngtCalsavoRowDeleting(Me, New aaDerEventMngtCalsavoRowChangeEvent(CType(e.Row,aaDerEventMngtCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDerEventMngtCalsavoRow(ByVal row As aaDerEventMngtCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVODer = New dsCALSAVODer()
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
            attribute2.FixedValue = "aaDerEventMngtCalsavoDataTable"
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
    Partial Public Class aaDerSecurityPdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDerSecurityPdfRow)
        
        Private columnqDerLink As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnqDerType As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnExchange As Global.System.Data.DataColumn
        
        Private columnIssueDate As Global.System.Data.DataColumn
        
        Private columnGuaranteedEndDate As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        Private columnfPriceMultiple As Global.System.Data.DataColumn
        
        Private columniContractMultiple As Global.System.Data.DataColumn
        
        Private columnmnSpotMthDep As Global.System.Data.DataColumn
        
        Private columnmnBackMthDep As Global.System.Data.DataColumn
        
        Private columnmnSpreadDep As Global.System.Data.DataColumn
        
        Private columnmnClearingFee As Global.System.Data.DataColumn
        
        Private columniMaxContractLimit As Global.System.Data.DataColumn
        
        Private columnvaOptType_PutCall As Global.System.Data.DataColumn
        
        Private columnvaOptType_AE As Global.System.Data.DataColumn
        
        Private columnfStrikePrice As Global.System.Data.DataColumn
        
        Private columnvaLinkedAsset As Global.System.Data.DataColumn
        
        Private columnfIntRate As Global.System.Data.DataColumn
        
        Private columndtLCD As Global.System.Data.DataColumn
        
        Private columndtNCD As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnvaFloatIndex As Global.System.Data.DataColumn
        
        Private columniFrecuency As Global.System.Data.DataColumn
        
        Private columnBasis As Global.System.Data.DataColumn
        
        Private columnqFloatCurrency As Global.System.Data.DataColumn
        
        Private columniCalcMethod As Global.System.Data.DataColumn
        
        Private columnqCurrencyPair As Global.System.Data.DataColumn
        
        Private columniTotalObsPeriod As Global.System.Data.DataColumn
        
        Private columnDerDescription As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDerSecurityPdf"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
End Namespace
