Option Strict Off
Option Explicit On

Namespace RS_QUAMEFEN
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spGetTotalAgentOutstandingPmtByCommClassDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetTotalAgentOutstandingPmtByCommClassRow)
        
        Private columnPayFlag As Global.System.Data.DataColumn
        
        Private columnSelectFlag As Global.System.Data.DataColumn
        
        Private columnPaymentStatus As Global.System.Data.DataColumn
        
        Private columnqAgentCode As Global.System.Data.DataColumn
        
        Private columnAgentName As Global.System.Data.DataColumn
        
        Private columnqAgencyCode As Global.System.Data.DataColumn
        
        Private columnCurrency As Global.System.Data.DataColumn
        
        Private columnGrossAmtPayable As Global.System.Data.DataColumn
        
        Private columnWTHRate As Global.System.Data.DataColumn
        
        Private columnTaxAmt As Global.System.Data.DataColumn
        
        Private columnNetAmtPayable As Global.System.Data.DataColumn
        
        Private columnBankAccNo1 As Global.System.Data.DataColumn
        
        Private columnRatio1 As Global.System.Data.DataColumn
        
        Private columnBankAccNo2 As Global.System.Data.DataColumn
        
        Private columnRatio2 As Global.System.Data.DataColumn
        
        Private columnBankAccNo3 As Global.System.Data.DataColumn
        
        Private columnRatio3 As Global.System.Data.DataColumn
        
        Private columnCoBankAccNo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GrossAmtPayableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrossAmtPayable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WTHRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWTHRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetAmtPayableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetAmtPayable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankAccNo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAccNo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Ratio1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRatio1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankAccNo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAccNo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Ratio2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRatio2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankAccNo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAccNo3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Ratio3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRatio3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CoBankAccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoBankAccNo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As spGetTotalAgentOutstandingPmtByCommClassRow
            Get
                Return CType(Me.Rows(index),spGetTotalAgentOutstandingPmtByCommClassRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspGetTotalAgentOutstandingPmtByCommClassRow(ByVal row As spGetTotalAgentOutstandingPmtByCommClassRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspGetTotalAgentOutstandingPmtByCommClassRow( _
                    ByVal PayFlag As Integer,  _
                    ByVal SelectFlag As Integer,  _
                    ByVal PaymentStatus As String,  _
                    ByVal qAgentCode As String,  _
                    ByVal AgentName As String,  _
                    ByVal qAgencyCode As String,  _
                    ByVal Currency As String,  _
                    ByVal GrossAmtPayable As Decimal,  _
                    ByVal WTHRate As Double,  _
                    ByVal TaxAmt As Decimal,  _
                    ByVal NetAmtPayable As Decimal,  _
                    ByVal BankAccNo1 As String,  _
                    ByVal Ratio1 As Integer,  _
                    ByVal BankAccNo2 As String,  _
                    ByVal Ratio2 As Integer,  _
                    ByVal BankAccNo3 As String,  _
                    ByVal Ratio3 As Integer,  _
                    ByVal CoBankAccNo As String) As spGetTotalAgentOutstandingPmtByCommClassRow
            Dim rowspGetTotalAgentOutstandingPmtByCommClassRow As spGetTotalAgentOutstandingPmtByCommClassRow = CType(Me.NewRow,spGetTotalAgentOutstandingPmtByCommClassRow)
            Dim columnValuesArray() As Object = New Object() {PayFlag, SelectFlag, PaymentStatus, qAgentCode, AgentName, qAgencyCode, Currency, GrossAmtPayable, WTHRate, TaxAmt, NetAmtPayable, BankAccNo1, Ratio1, BankAccNo2, Ratio2, BankAccNo3, Ratio3, CoBankAccNo}
            rowspGetTotalAgentOutstandingPmtByCommClassRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspGetTotalAgentOutstandingPmtByCommClassRow)
            Return rowspGetTotalAgentOutstandingPmtByCommClassRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spGetTotalAgentOutstandingPmtByCommClassDataTable = CType(MyBase.Clone,spGetTotalAgentOutstandingPmtByCommClassDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spGetTotalAgentOutstandingPmtByCommClassDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPayFlag = MyBase.Columns("PayFlag")
            Me.columnSelectFlag = MyBase.Columns("SelectFlag")
            Me.columnPaymentStatus = MyBase.Columns("PaymentStatus")
            Me.columnqAgentCode = MyBase.Columns("qAgentCode")
            Me.columnAgentName = MyBase.Columns("AgentName")
            Me.columnqAgencyCode = MyBase.Columns("qAgencyCode")
            Me.columnCurrency = MyBase.Columns("Currency")
            Me.columnGrossAmtPayable = MyBase.Columns("GrossAmtPayable")
            Me.columnWTHRate = MyBase.Columns("WTHRate")
            Me.columnTaxAmt = MyBase.Columns("TaxAmt")
            Me.columnNetAmtPayable = MyBase.Columns("NetAmtPayable")
            Me.columnBankAccNo1 = MyBase.Columns("BankAccNo1")
            Me.columnRatio1 = MyBase.Columns("Ratio1")
            Me.columnBankAccNo2 = MyBase.Columns("BankAccNo2")
            Me.columnRatio2 = MyBase.Columns("Ratio2")
            Me.columnBankAccNo3 = MyBase.Columns("BankAccNo3")
            Me.columnRatio3 = MyBase.Columns("Ratio3")
            Me.columnCoBankAccNo = MyBase.Columns("CoBankAccNo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPayFlag = New Global.System.Data.DataColumn("PayFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayFlag)
            Me.columnSelectFlag = New Global.System.Data.DataColumn("SelectFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelectFlag)
            Me.columnPaymentStatus = New Global.System.Data.DataColumn("PaymentStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentStatus)
            Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnAgentName = New Global.System.Data.DataColumn("AgentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgentName)
            Me.columnqAgencyCode = New Global.System.Data.DataColumn("qAgencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgencyCode)
            Me.columnCurrency = New Global.System.Data.DataColumn("Currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrency)
            Me.columnGrossAmtPayable = New Global.System.Data.DataColumn("GrossAmtPayable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossAmtPayable)
            Me.columnWTHRate = New Global.System.Data.DataColumn("WTHRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWTHRate)
            Me.columnTaxAmt = New Global.System.Data.DataColumn("TaxAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAmt)
            Me.columnNetAmtPayable = New Global.System.Data.DataColumn("NetAmtPayable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetAmtPayable)
            Me.columnBankAccNo1 = New Global.System.Data.DataColumn("BankAccNo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAccNo1)
            Me.columnRatio1 = New Global.System.Data.DataColumn("Ratio1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRatio1)
            Me.columnBankAccNo2 = New Global.System.Data.DataColumn("BankAccNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAccNo2)
            Me.columnRatio2 = New Global.System.Data.DataColumn("Ratio2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRatio2)
            Me.columnBankAccNo3 = New Global.System.Data.DataColumn("BankAccNo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAccNo3)
            Me.columnRatio3 = New Global.System.Data.DataColumn("Ratio3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRatio3)
            Me.columnCoBankAccNo = New Global.System.Data.DataColumn("CoBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoBankAccNo)
            Me.columnPayFlag.ReadOnly = true
            Me.columnSelectFlag.ReadOnly = true
            Me.columnPaymentStatus.ReadOnly = true
            Me.columnPaymentStatus.MaxLength = 150
            Me.columnqAgentCode.AllowDBNull = false
            Me.columnqAgentCode.MaxLength = 15
            Me.columnAgentName.AllowDBNull = false
            Me.columnAgentName.MaxLength = 150
            Me.columnqAgencyCode.AllowDBNull = false
            Me.columnqAgencyCode.MaxLength = 50
            Me.columnCurrency.AllowDBNull = false
            Me.columnCurrency.MaxLength = 3
            Me.columnGrossAmtPayable.ReadOnly = true
            Me.columnWTHRate.ReadOnly = true
            Me.columnTaxAmt.ReadOnly = true
            Me.columnNetAmtPayable.ReadOnly = true
            Me.columnBankAccNo1.ReadOnly = true
            Me.columnBankAccNo1.MaxLength = 20
            Me.columnRatio1.ReadOnly = true
            Me.columnBankAccNo2.ReadOnly = true
            Me.columnBankAccNo2.MaxLength = 1
            Me.columnRatio2.ReadOnly = true
            Me.columnBankAccNo3.ReadOnly = true
            Me.columnBankAccNo3.MaxLength = 1
            Me.columnRatio3.ReadOnly = true
            Me.columnCoBankAccNo.AllowDBNull = false
            Me.columnCoBankAccNo.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspGetTotalAgentOutstandingPmtByCommClassRow() As spGetTotalAgentOutstandingPmtByCommClassRow
            Return CType(Me.NewRow,spGetTotalAgentOutstandingPmtByCommClassRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spGetTotalAgentOutstandingPmtByCommClassRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spGetTotalAgentOutstandingPmtByCommClassRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spGetTotalAgentOutstandingPmtByCommClassRowChangedEvent) Is Nothing) Then
                RaiseEvent spGetTotalAgentOutstandingPmtByCommClassRowChanged(Me, New spGetTotalAgentOutstandingPmtByCommClassRowChangeEvent(CType(e.Row,spGetTotalAgentOutstandingPmtByCommClassRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spGetTotalAgentOutstandingPmtByCommClassRowChangingEvent) Is Nothing) Then
                RaiseEvent spGetTotalAgentOutstandingPmtByCommClassRowChanging(Me, New spGetTotalAgentOutstandingPmtByCommClassRowChangeEvent(CType(e.Row,spGetTotalAgentOutstandingPmtByCommClassRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spGetTotalAgentOutstandingPmtByCommClassRowDeletedEvent) Is Nothing) Then
                RaiseEvent spGetTotalAgentOutstandingPmtByCommClassRowDeleted(Me, New spGetTotalAgentOutstandingPmtByCommClassRowChangeEvent(CType(e.Row,spGetTotalAgentOutstandingPmtByCommClassRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spGetTotalAgentOutstandingPmtByCommClassRowDeletingEvent) Is Nothing) Then
                RaiseEvent spGetTotalAgentOutstandingPmtByCommClassRowDeleting(Me, New spGetTotalAgentOutstandingPmtByCommClassRowChangeEvent(CType(e.Row,spGetTotalAgentOutstandingPmtByCommClassRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespGetTotalAgentOutstandingPmtByCommClassRow(ByVal row As spGetTotalAgentOutstandingPmtByCommClassRow)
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
            attribute2.FixedValue = "spGetTotalAgentOutstandingPmtByCommClassDataTable"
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
    
End Class
End Namespace
