Option Strict Off
Option Explicit On

Namespace RS_RadarPortFolio
Partial Public Class DsProEqtBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TELVORALocalDivReceivedDataTable
        Inherits Global.System.Data.TypedTableBase(Of TELVORALocalDivReceivedRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function AddTELVORALocalDivReceivedRow( _
                    ByVal Receipt As String,  _
                    ByVal Branch As String,  _
                    ByVal TrnDate As Date,  _
                    ByVal NomsType As String,  _
                    ByVal Counter As String,  _
                    ByVal RBankCode As String,  _
                    ByVal RBankBranch As String,  _
                    ByVal RChqNo As String,  _
                    ByVal RChqDate As Date,  _
                    ByVal RChqType As String,  _
                    ByVal RTerritory As String,  _
                    ByVal BankChrg As Decimal,  _
                    ByVal NomsChrg As Decimal,  _
                    ByVal OSNomsChrg As Decimal,  _
                    ByVal RegRefNo As String,  _
                    ByVal PaytDate As Date,  _
                    ByVal DivNo As Integer,  _
                    ByVal DivType As Integer,  _
                    ByVal ParValue As Decimal,  _
                    ByVal DivRate As Double,  _
                    ByVal TaxRate As Double,  _
                    ByVal TaxAmt As Decimal,  _
                    ByVal TaxExempt As Double,  _
                    ByVal Cent As Integer,  _
                    ByVal Qty As Decimal,  _
                    ByVal OSQty As Integer,  _
                    ByVal GrossAmt As Decimal,  _
                    ByVal Amount As Decimal,  _
                    ByVal Currency As String,  _
                    ByVal CurrRate As Double,  _
                    ByVal NetAmt As Decimal,  _
                    ByVal OSAmt As Integer) As TELVORALocalDivReceivedRow
            Dim rowTELVORALocalDivReceivedRow As TELVORALocalDivReceivedRow = CType(Me.NewRow,TELVORALocalDivReceivedRow)
            Dim columnValuesArray() As Object = New Object() {Receipt, Branch, TrnDate, NomsType, Counter, RBankCode, RBankBranch, RChqNo, RChqDate, RChqType, RTerritory, BankChrg, NomsChrg, OSNomsChrg, RegRefNo, PaytDate, DivNo, DivType, ParValue, DivRate, TaxRate, TaxAmt, TaxExempt, Cent, Qty, OSQty, GrossAmt, Amount, Currency, CurrRate, NetAmt, OSAmt}
            rowTELVORALocalDivReceivedRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTELVORALocalDivReceivedRow)
            Return rowTELVORALocalDivReceivedRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByReceipt(ByVal Receipt As String) As TELVORALocalDivReceivedRow
            Return CType(Me.Rows.Find(New Object() {Receipt}),TELVORALocalDivReceivedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TELVORALocalDivReceivedDataTable = CType(MyBase.Clone,TELVORALocalDivReceivedDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TELVORALocalDivReceivedDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnReceipt = MyBase.Columns("Receipt")
            Me.columnBranch = MyBase.Columns("Branch")
            Me.columnTrnDate = MyBase.Columns("TrnDate")
            Me.columnNomsType = MyBase.Columns("NomsType")
            Me.columnCounter = MyBase.Columns("Counter")
            Me.columnRBankCode = MyBase.Columns("RBankCode")
            Me.columnRBankBranch = MyBase.Columns("RBankBranch")
            Me.columnRChqNo = MyBase.Columns("RChqNo")
            Me.columnRChqDate = MyBase.Columns("RChqDate")
            Me.columnRChqType = MyBase.Columns("RChqType")
            Me.columnRTerritory = MyBase.Columns("RTerritory")
            Me.columnBankChrg = MyBase.Columns("BankChrg")
            Me.columnNomsChrg = MyBase.Columns("NomsChrg")
            Me.columnOSNomsChrg = MyBase.Columns("OSNomsChrg")
            Me.columnRegRefNo = MyBase.Columns("RegRefNo")
            Me.columnPaytDate = MyBase.Columns("PaytDate")
            Me.columnDivNo = MyBase.Columns("DivNo")
            Me.columnDivType = MyBase.Columns("DivType")
            Me.columnParValue = MyBase.Columns("ParValue")
            Me.columnDivRate = MyBase.Columns("DivRate")
            Me.columnTaxRate = MyBase.Columns("TaxRate")
            Me.columnTaxAmt = MyBase.Columns("TaxAmt")
            Me.columnTaxExempt = MyBase.Columns("TaxExempt")
            Me.columnCent = MyBase.Columns("Cent")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnOSQty = MyBase.Columns("OSQty")
            Me.columnGrossAmt = MyBase.Columns("GrossAmt")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnCurrency = MyBase.Columns("Currency")
            Me.columnCurrRate = MyBase.Columns("CurrRate")
            Me.columnNetAmt = MyBase.Columns("NetAmt")
            Me.columnOSAmt = MyBase.Columns("OSAmt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnReceipt = New Global.System.Data.DataColumn("Receipt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt)
            Me.columnBranch = New Global.System.Data.DataColumn("Branch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranch)
            Me.columnTrnDate = New Global.System.Data.DataColumn("TrnDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrnDate)
            Me.columnNomsType = New Global.System.Data.DataColumn("NomsType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomsType)
            Me.columnCounter = New Global.System.Data.DataColumn("Counter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounter)
            Me.columnRBankCode = New Global.System.Data.DataColumn("RBankCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRBankCode)
            Me.columnRBankBranch = New Global.System.Data.DataColumn("RBankBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRBankBranch)
            Me.columnRChqNo = New Global.System.Data.DataColumn("RChqNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRChqNo)
            Me.columnRChqDate = New Global.System.Data.DataColumn("RChqDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRChqDate)
            Me.columnRChqType = New Global.System.Data.DataColumn("RChqType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRChqType)
            Me.columnRTerritory = New Global.System.Data.DataColumn("RTerritory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTerritory)
            Me.columnBankChrg = New Global.System.Data.DataColumn("BankChrg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankChrg)
            Me.columnNomsChrg = New Global.System.Data.DataColumn("NomsChrg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomsChrg)
            Me.columnOSNomsChrg = New Global.System.Data.DataColumn("OSNomsChrg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSNomsChrg)
            Me.columnRegRefNo = New Global.System.Data.DataColumn("RegRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegRefNo)
            Me.columnPaytDate = New Global.System.Data.DataColumn("PaytDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaytDate)
            Me.columnDivNo = New Global.System.Data.DataColumn("DivNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivNo)
            Me.columnDivType = New Global.System.Data.DataColumn("DivType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivType)
            Me.columnParValue = New Global.System.Data.DataColumn("ParValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParValue)
            Me.columnDivRate = New Global.System.Data.DataColumn("DivRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivRate)
            Me.columnTaxRate = New Global.System.Data.DataColumn("TaxRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRate)
            Me.columnTaxAmt = New Global.System.Data.DataColumn("TaxAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAmt)
            Me.columnTaxExempt = New Global.System.Data.DataColumn("TaxExempt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxExempt)
            Me.columnCent = New Global.System.Data.DataColumn("Cent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCent)
            Me.columnQty = New Global.System.Data.DataColumn("Qty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnOSQty = New Global.System.Data.DataColumn("OSQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSQty)
            Me.columnGrossAmt = New Global.System.Data.DataColumn("GrossAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossAmt)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnCurrency = New Global.System.Data.DataColumn("Currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrency)
            Me.columnCurrRate = New Global.System.Data.DataColumn("CurrRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrRate)
            Me.columnNetAmt = New Global.System.Data.DataColumn("NetAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetAmt)
            Me.columnOSAmt = New Global.System.Data.DataColumn("OSAmt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSAmt)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnReceipt}, true))
            Me.columnReceipt.AllowDBNull = false
            Me.columnReceipt.Unique = true
            Me.columnReceipt.MaxLength = 19
            Me.columnBranch.MaxLength = 20
            Me.columnTrnDate.AllowDBNull = false
            Me.columnNomsType.ReadOnly = true
            Me.columnNomsType.MaxLength = 4
            Me.columnCounter.AllowDBNull = false
            Me.columnCounter.MaxLength = 50
            Me.columnRBankCode.ReadOnly = true
            Me.columnRBankCode.MaxLength = 2
            Me.columnRBankBranch.ReadOnly = true
            Me.columnRBankBranch.MaxLength = 4
            Me.columnRChqNo.ReadOnly = true
            Me.columnRChqNo.MaxLength = 6
            Me.columnRChqDate.AllowDBNull = false
            Me.columnRChqType.ReadOnly = true
            Me.columnRChqType.MaxLength = 1
            Me.columnRTerritory.ReadOnly = true
            Me.columnRTerritory.MaxLength = 3
            Me.columnBankChrg.ReadOnly = true
            Me.columnNomsChrg.ReadOnly = true
            Me.columnOSNomsChrg.ReadOnly = true
            Me.columnRegRefNo.ReadOnly = true
            Me.columnRegRefNo.MaxLength = 1
            Me.columnPaytDate.AllowDBNull = false
            Me.columnDivNo.ReadOnly = true
            Me.columnDivType.ReadOnly = true
            Me.columnParValue.ReadOnly = true
            Me.columnDivRate.ReadOnly = true
            Me.columnTaxRate.ReadOnly = true
            Me.columnTaxAmt.AllowDBNull = false
            Me.columnCent.ReadOnly = true
            Me.columnQty.AllowDBNull = false
            Me.columnOSQty.ReadOnly = true
            Me.columnGrossAmt.AllowDBNull = false
            Me.columnAmount.AllowDBNull = false
            Me.columnCurrency.AllowDBNull = false
            Me.columnCurrency.MaxLength = 3
            Me.columnCurrRate.AllowDBNull = false
            Me.columnNetAmt.AllowDBNull = false
            Me.columnOSAmt.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewTELVORALocalDivReceivedRow() As TELVORALocalDivReceivedRow
            Return CType(Me.NewRow,TELVORALocalDivReceivedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TELVORALocalDivReceivedRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TELVORALocalDivReceivedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TELVORALocalDivReceivedRowChangedEvent) Is Nothing) Then
                RaiseEvent TELVORALocalDivReceivedRowChanged(Me, New TELVORALocalDivReceivedRowChangeEvent(CType(e.Row,TELVORALocalDivReceivedRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TELVORALocalDivReceivedRowChangingEvent) Is Nothing) Then
                RaiseEvent TELVORALocalDivReceivedRowChanging(Me, New TELVORALocalDivReceivedRowChangeEvent(CType(e.Row,TELVORALocalDivReceivedRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TELVORALocalDivReceivedRowDeletedEvent) Is Nothing) Then
                RaiseEvent TELVORALocalDivReceivedRowDeleted(Me, New TELVORALocalDivReceivedRowChangeEvent(CType(e.Row,TELVORALocalDivReceivedRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TELVORALocalDivReceivedRowDeletingEvent) Is Nothing) Then
                RaiseEvent TELVORALocalDivReceivedRowDeleting(Me, New TELVORALocalDivReceivedRowChangeEvent(CType(e.Row,TELVORALocalDivReceivedRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveTELVORALocalDivReceivedRow(ByVal row As TELVORALocalDivReceivedRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
            attribute2.FixedValue = "TELVORALocalDivReceivedDataTable"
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
    Partial Public Class TELVORALocalDivClaimDataTable
        Inherits Global.System.Data.TypedTableBase(Of TELVORALocalDivClaimRow)
        
        Private columnReceipt As Global.System.Data.DataColumn
        
        Private columnClient As Global.System.Data.DataColumn
        
        Private columnBranch As Global.System.Data.DataColumn
        
        Private columnSubDivNo As Global.System.Data.DataColumn
        
        Private columnCDSAcct As Global.System.Data.DataColumn
        
        Private columnQty As Global.System.Data.DataColumn
        
        Private columnGrossAmt As Global.System.Data.DataColumn
        
        Private columnOSStatus As Global.System.Data.DataColumn
        
        Private columnNomsChrg As Global.System.Data.DataColumn
        
        Private columnBankChrg As Global.System.Data.DataColumn
        
        Private columnHandChrg As Global.System.Data.DataColumn
        
        Private columnAmount As Global.System.Data.DataColumn
        
        Private columnVoucherNo As Global.System.Data.DataColumn
        
        Private columnLettRefNo As Global.System.Data.DataColumn
        
        Private columnCBankCode As Global.System.Data.DataColumn
        
        Private columnCBankBranch As Global.System.Data.DataColumn
        
        Private columnCChqNo As Global.System.Data.DataColumn
        
        Private columnCChqDate As Global.System.Data.DataColumn
        
        Private columnCTerritory As Global.System.Data.DataColumn
        
        Private columnCUnClaimChq As Global.System.Data.DataColumn
        
        Private columnBankStatDt As Global.System.Data.DataColumn
        
        Private columnNBankCode As Global.System.Data.DataColumn
        
        Private columnNBankBranch As Global.System.Data.DataColumn
        
        Private columnNChqNo As Global.System.Data.DataColumn
        
        Private columnNChqDate As Global.System.Data.DataColumn
        
        Private columnNTerritory As Global.System.Data.DataColumn
        
        Private columnNAmount As Global.System.Data.DataColumn
        
        Private columnRemark As Global.System.Data.DataColumn
        
        Private columnTaxPrinted As Global.System.Data.DataColumn
        
        Private columnPaytPrinted As Global.System.Data.DataColumn
        
        Private columnLettPrinted As Global.System.Data.DataColumn
        
        Private columnDivVoucher As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TELVORALocalDivClaim"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ReceiptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceipt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ClientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SubDivNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubDivNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CDSAcctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCDSAcct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property QtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GrossAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrossAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OSStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOSStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NomsChrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomsChrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BankChrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankChrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property HandChrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandChrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VoucherNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoucherNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LettRefNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLettRefNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CBankCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBankCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CBankBranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBankBranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CChqNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCChqNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CChqDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCChqDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CTerritoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTerritory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CUnClaimChqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUnClaimChq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BankStatDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankStatDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NBankCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNBankCode
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TELVORALocalDivClaimRowChanging As TELVORALocalDivClaimRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TELVORALocalDivClaimRowChanged As TELVORALocalDivClaimRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TELVORALocalDivClaimRowDeleting As TELVORALocalDivClaimRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TELVORALocalDivClaimRowDeleted As TELVORALocalDivClaimRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
