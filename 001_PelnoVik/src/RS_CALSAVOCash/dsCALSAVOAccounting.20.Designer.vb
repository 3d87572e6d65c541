Option Strict Off
Option Explicit On

Namespace RS_CALSAVOCash
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spCreateFeeAccrualPMEOMPmtJournalDataTable
        Inherits Global.System.Data.TypedTableBase(Of spCreateFeeAccrualPMEOMPmtJournalRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespCreateFeeAccrualPMEOMPmtJournalRow(ByVal row As dsCALSAVOAccounting.spCreateFeeAccrualPMEOMPmtJournalRow)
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
            attribute2.FixedValue = "spCreateFeeAccrualPMEOMPmtJournalDataTable"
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
    Partial Public Class pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow)
        
        Private columnEOMDate As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnFundCurrency As Global.System.Data.DataColumn
        
        Private columnMngFeeRate As Global.System.Data.DataColumn
        
        Private columnMngFee As Global.System.Data.DataColumn
        
        Private columnMngFeePayDate As Global.System.Data.DataColumn
        
        Private columnTrusteeFee As Global.System.Data.DataColumn
        
        Private columnTrusteeFeeRate As Global.System.Data.DataColumn
        
        Private columnTrusteeFeePayDate As Global.System.Data.DataColumn
        
        Private columnPerfFee As Global.System.Data.DataColumn
        
        Private columnPerfFeeRate As Global.System.Data.DataColumn
        
        Private columnPerfFeePayDate As Global.System.Data.DataColumn
        
        Private columnPerfFeeTotalProfit As Global.System.Data.DataColumn
        
        Private columnMngFeePayFlag As Global.System.Data.DataColumn
        
        Private columnTrusteeFeePayFlag As Global.System.Data.DataColumn
        
        Private columnPerfFeePayFlag As Global.System.Data.DataColumn
        
        Private columnMngFeeTax As Global.System.Data.DataColumn
        
        Private columnTrusteeFeeTax As Global.System.Data.DataColumn
        
        Private columnPerfFeeTax As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate"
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
        Public ReadOnly Property EOMDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEOMDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MngFeeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMngFeeRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MngFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMngFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MngFeePayDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMngFeePayDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeFeeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeFeeRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeFeePayDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeFeePayDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PerfFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PerfFeeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfFeeRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PerfFeePayDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfFeePayDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PerfFeeTotalProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfFeeTotalProfit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MngFeePayFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMngFeePayFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeFeePayFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeFeePayFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PerfFeePayFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfFeePayFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MngFeeTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMngFeeTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeFeeTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeFeeTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PerfFeeTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfFeeTax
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow
            Get
                Return CType(Me.Rows(index),pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChanging As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChanged As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowDeleting As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowDeleted As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow(ByVal row As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow( _
                    ByVal EOMDate As Date,  _
                    ByVal qFundCode As String,  _
                    ByVal FundCurrency As String,  _
                    ByVal MngFeeRate As Double,  _
                    ByVal MngFee As Decimal,  _
                    ByVal MngFeePayDate As Date,  _
                    ByVal TrusteeFee As Decimal,  _
                    ByVal TrusteeFeeRate As Double,  _
                    ByVal TrusteeFeePayDate As Date,  _
                    ByVal PerfFee As Decimal,  _
                    ByVal PerfFeeRate As Double,  _
                    ByVal PerfFeePayDate As Date,  _
                    ByVal PerfFeeTotalProfit As Decimal,  _
                    ByVal MngFeePayFlag As String,  _
                    ByVal TrusteeFeePayFlag As String,  _
                    ByVal PerfFeePayFlag As String,  _
                    ByVal MngFeeTax As Decimal,  _
                    ByVal TrusteeFeeTax As Decimal,  _
                    ByVal PerfFeeTax As Decimal) As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow
            Dim rowpvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow = CType(Me.NewRow,pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow)
            Dim columnValuesArray() As Object = New Object() {EOMDate, qFundCode, FundCurrency, MngFeeRate, MngFee, MngFeePayDate, TrusteeFee, TrusteeFeeRate, TrusteeFeePayDate, PerfFee, PerfFeeRate, PerfFeePayDate, PerfFeeTotalProfit, MngFeePayFlag, TrusteeFeePayFlag, PerfFeePayFlag, MngFeeTax, TrusteeFeeTax, PerfFeeTax}
            rowpvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow)
            Return rowpvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByEOMDateqFundCode(ByVal EOMDate As Date, ByVal qFundCode As String) As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow
            Return CType(Me.Rows.Find(New Object() {EOMDate, qFundCode}),pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable = CType(MyBase.Clone,pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEOMDate = MyBase.Columns("EOMDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnFundCurrency = MyBase.Columns("FundCurrency")
            Me.columnMngFeeRate = MyBase.Columns("MngFeeRate")
            Me.columnMngFee = MyBase.Columns("MngFee")
            Me.columnMngFeePayDate = MyBase.Columns("MngFeePayDate")
            Me.columnTrusteeFee = MyBase.Columns("TrusteeFee")
            Me.columnTrusteeFeeRate = MyBase.Columns("TrusteeFeeRate")
            Me.columnTrusteeFeePayDate = MyBase.Columns("TrusteeFeePayDate")
            Me.columnPerfFee = MyBase.Columns("PerfFee")
            Me.columnPerfFeeRate = MyBase.Columns("PerfFeeRate")
            Me.columnPerfFeePayDate = MyBase.Columns("PerfFeePayDate")
            Me.columnPerfFeeTotalProfit = MyBase.Columns("PerfFeeTotalProfit")
            Me.columnMngFeePayFlag = MyBase.Columns("MngFeePayFlag")
            Me.columnTrusteeFeePayFlag = MyBase.Columns("TrusteeFeePayFlag")
            Me.columnPerfFeePayFlag = MyBase.Columns("PerfFeePayFlag")
            Me.columnMngFeeTax = MyBase.Columns("MngFeeTax")
            Me.columnTrusteeFeeTax = MyBase.Columns("TrusteeFeeTax")
            Me.columnPerfFeeTax = MyBase.Columns("PerfFeeTax")
        End Sub
        
    End Class
    
End Class
End Namespace
