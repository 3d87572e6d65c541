Option Strict Off
Option Explicit On

Namespace RS_GarleNo
Partial Public Class DsProEqtBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaEQTHandlingFeeCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaEQTHandlingFeeCalsavoRow)
        
        Private columnEffectiveDate As Global.System.Data.DataColumn
        
        Private columnqExchgCode As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnqCountryID As Global.System.Data.DataColumn
        
        Private columnLocalHandlingFee As Global.System.Data.DataColumn
        
        Private columnLocalSST As Global.System.Data.DataColumn
        
        Private columnForeignHandlingFee As Global.System.Data.DataColumn
        
        Private columnForeignSST As Global.System.Data.DataColumn
        
        Private columnForeignCurrency As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaEQTHandlingFeeCalsavoRow
            Get
                Return CType(Me.Rows(index),aaEQTHandlingFeeCalsavoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaEQTHandlingFeeCalsavoRowChanging As aaEQTHandlingFeeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaEQTHandlingFeeCalsavoRowChanged As aaEQTHandlingFeeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaEQTHandlingFeeCalsavoRowDeleting As aaEQTHandlingFeeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaEQTHandlingFeeCalsavoRowDeleted As aaEQTHandlingFeeCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaEQTHandlingFeeCalsavoRow(ByVal row As aaEQTHandlingFeeCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaEQTHandlingFeeCalsavoRow(ByVal EffectiveDate As Date, ByVal qExchgCode As String, ByVal qTrnCode As String, ByVal qCountryID As String, ByVal LocalHandlingFee As String, ByVal LocalSST As Double, ByVal ForeignHandlingFee As String, ByVal ForeignSST As Double, ByVal ForeignCurrency As String, ByVal KeyInBy As String, ByVal KeyInDate As Date) As aaEQTHandlingFeeCalsavoRow
            Dim rowaaEQTHandlingFeeCalsavoRow As aaEQTHandlingFeeCalsavoRow = CType(Me.NewRow,aaEQTHandlingFeeCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {EffectiveDate, qExchgCode, qTrnCode, qCountryID, LocalHandlingFee, LocalSST, ForeignHandlingFee, ForeignSST, ForeignCurrency, KeyInBy, KeyInDate}
            rowaaEQTHandlingFeeCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaEQTHandlingFeeCalsavoRow)
            Return rowaaEQTHandlingFeeCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByEffectiveDateqExchgCodeqTrnCodeqCountryID(ByVal EffectiveDate As Date, ByVal qExchgCode As String, ByVal qTrnCode As String, ByVal qCountryID As String) As aaEQTHandlingFeeCalsavoRow
            Return CType(Me.Rows.Find(New Object() {EffectiveDate, qExchgCode, qTrnCode, qCountryID}),aaEQTHandlingFeeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaEQTHandlingFeeCalsavoDataTable = CType(MyBase.Clone,aaEQTHandlingFeeCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaEQTHandlingFeeCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEffectiveDate = MyBase.Columns("EffectiveDate")
            Me.columnqExchgCode = MyBase.Columns("qExchgCode")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnqCountryID = MyBase.Columns("qCountryID")
            Me.columnLocalHandlingFee = MyBase.Columns("LocalHandlingFee")
            Me.columnLocalSST = MyBase.Columns("LocalSST")
            Me.columnForeignHandlingFee = MyBase.Columns("ForeignHandlingFee")
            Me.columnForeignSST = MyBase.Columns("ForeignSST")
            Me.columnForeignCurrency = MyBase.Columns("ForeignCurrency")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEffectiveDate = New Global.System.Data.DataColumn("EffectiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffectiveDate)
            Me.columnqExchgCode = New Global.System.Data.DataColumn("qExchgCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqExchgCode)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqCountryID = New Global.System.Data.DataColumn("qCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountryID)
            Me.columnLocalHandlingFee = New Global.System.Data.DataColumn("LocalHandlingFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalHandlingFee)
            Me.columnLocalSST = New Global.System.Data.DataColumn("LocalSST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalSST)
            Me.columnForeignHandlingFee = New Global.System.Data.DataColumn("ForeignHandlingFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignHandlingFee)
            Me.columnForeignSST = New Global.System.Data.DataColumn("ForeignSST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignSST)
            Me.columnForeignCurrency = New Global.System.Data.DataColumn("ForeignCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignCurrency)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEffectiveDate, Me.columnqExchgCode, Me.columnqTrnCode, Me.columnqCountryID}, true))
            Me.columnEffectiveDate.AllowDBNull = false
            Me.columnqExchgCode.AllowDBNull = false
            Me.columnqExchgCode.MaxLength = 25
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqCountryID.AllowDBNull = false
            Me.columnqCountryID.MaxLength = 2
            Me.columnLocalHandlingFee.AllowDBNull = false
            Me.columnLocalHandlingFee.MaxLength = 5
            Me.columnLocalSST.AllowDBNull = false
            Me.columnForeignHandlingFee.AllowDBNull = false
            Me.columnForeignHandlingFee.MaxLength = 5
            Me.columnForeignSST.AllowDBNull = false
            Me.columnForeignCurrency.AllowDBNull = false
            Me.columnForeignCurrency.MaxLength = 3
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaEQTHandlingFeeCalsavoRow() As aaEQTHandlingFeeCalsavoRow
            Return CType(Me.NewRow,aaEQTHandlingFeeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaEQTHandlingFeeCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaEQTHandlingFeeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaEQTHandlingFeeCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaEQTHandlingFeeCalsavoRowChanged(Me, New aaEQTHandlingFeeCalsavoRowChangeEvent(CType(e.Row,aaEQTHandlingFeeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaEQTHandlingFeeCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaEQTHandlingFeeCalsavoRowChanging(Me, New aaEQTHandlingFeeCalsavoRowChangeEvent(CType(e.Row,aaEQTHandlingFeeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaEQTHandlingFeeCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaEQTHandlingFeeCalsavoRowDeleted(Me, New aaEQTHandlingFeeCalsavoRowChangeEvent(CType(e.Row,aaEQTHandlingFeeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaEQTHandlingFeeCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaEQTHandlingFeeCalsavoRowDeleting(Me, New aaEQTHandlingFeeCalsavoRowChangeEvent(CType(e.Row,aaEQTHandlingFeeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaEQTHandlingFeeCalsavoRow(ByVal row As aaEQTHandlingFeeCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProEqtBo = New DsProEqtBo()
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
            attribute2.FixedValue = "aaEQTHandlingFeeCalsavoDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BoEqtCDSPositionHstRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoEqtCDSPositionHst As BoEqtCDSPositionHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoEqtCDSPositionHst = CType(Me.Table,BoEqtCDSPositionHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tableBoEqtCDSPositionHst.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoEqtCDSPositionHst.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCDSAcc() As String
            Get
                Return CType(Me(Me.tableBoEqtCDSPositionHst.qCDSAccColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtCDSPositionHst.qCDSAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableBoEqtCDSPositionHst.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtCDSPositionHst.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableBoEqtCDSPositionHst.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtCDSPositionHst.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummUnits() As Decimal
            Get
                Return CType(Me(Me.tableBoEqtCDSPositionHst.CummUnitsColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoEqtCDSPositionHst.CummUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableBoEqtCDSPositionHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoEqtCDSPositionHst.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableBoEqtCDSPositionHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtCDSPositionHst.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BoEqtDivVoucherTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoEqtDivVoucherTrn As BoEqtDivVoucherTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoEqtDivVoucherTrn = CType(Me.Table,BoEqtDivVoucherTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qVoucherID() As String
            Get
                Return CType(Me(Me.tableBoEqtDivVoucherTrn.qVoucherIDColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtDivVoucherTrn.qVoucherIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEvtDeclareID() As String
            Get
                Return CType(Me(Me.tableBoEqtDivVoucherTrn.qEvtDeclareIDColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtDivVoucherTrn.qEvtDeclareIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DividendNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoEqtDivVoucherTrn.DividendNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DividendNo' in table 'BoEqtDivVoucherTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoEqtDivVoucherTrn.DividendNoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
