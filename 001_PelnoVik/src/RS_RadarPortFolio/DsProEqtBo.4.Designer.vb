Namespace RS_RadarPortFolio
Partial Public Class DsProEqtBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TELVORALocalDivClaimDataTable
        Inherits Global.System.Data.TypedTableBase(Of TELVORALocalDivClaimRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NBankBranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNBankBranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NChqNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNChqNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NChqDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNChqDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NTerritoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNTerritory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TaxPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPrinted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PaytPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaytPrinted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LettPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLettPrinted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DivVoucherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivVoucher
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TELVORALocalDivClaimRow
            Get
                Return CType(Me.Rows(index),TELVORALocalDivClaimRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddTELVORALocalDivClaimRow(ByVal row As TELVORALocalDivClaimRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddTELVORALocalDivClaimRow( _
                    ByVal Receipt As String,  _
                    ByVal Client As String,  _
                    ByVal Branch As String,  _
                    ByVal SubDivNo As Integer,  _
                    ByVal CDSAcct As String,  _
                    ByVal Qty As Decimal,  _
                    ByVal GrossAmt As Decimal,  _
                    ByVal OSStatus As String,  _
                    ByVal NomsChrg As Decimal,  _
                    ByVal BankChrg As Decimal,  _
                    ByVal HandChrg As Decimal,  _
                    ByVal Amount As Decimal,  _
                    ByVal VoucherNo As String,  _
                    ByVal LettRefNo As String,  _
                    ByVal CBankCode As String,  _
                    ByVal CBankBranch As String,  _
                    ByVal CChqNo As String,  _
                    ByVal CChqDate As Date,  _
                    ByVal CTerritory As String,  _
                    ByVal CUnClaimChq As Integer,  _
                    ByVal BankStatDt As Date,  _
                    ByVal NBankCode As String,  _
                    ByVal NBankBranch As String,  _
                    ByVal NChqNo As String,  _
                    ByVal NChqDate As Date,  _
                    ByVal NTerritory As String,  _
                    ByVal NAmount As Integer,  _
                    ByVal Remark As String,  _
                    ByVal TaxPrinted As Integer,  _
                    ByVal PaytPrinted As Integer,  _
                    ByVal LettPrinted As Integer,  _
                    ByVal DivVoucher As String) As TELVORALocalDivClaimRow
            Dim rowTELVORALocalDivClaimRow As TELVORALocalDivClaimRow = CType(Me.NewRow,TELVORALocalDivClaimRow)
            Dim columnValuesArray() As Object = New Object() {Receipt, Client, Branch, SubDivNo, CDSAcct, Qty, GrossAmt, OSStatus, NomsChrg, BankChrg, HandChrg, Amount, VoucherNo, LettRefNo, CBankCode, CBankBranch, CChqNo, CChqDate, CTerritory, CUnClaimChq, BankStatDt, NBankCode, NBankBranch, NChqNo, NChqDate, NTerritory, NAmount, Remark, TaxPrinted, PaytPrinted, LettPrinted, DivVoucher}
            rowTELVORALocalDivClaimRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTELVORALocalDivClaimRow)
            Return rowTELVORALocalDivClaimRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByReceipt(ByVal Receipt As String) As TELVORALocalDivClaimRow
            Return CType(Me.Rows.Find(New Object() {Receipt}),TELVORALocalDivClaimRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TELVORALocalDivClaimDataTable = CType(MyBase.Clone,TELVORALocalDivClaimDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TELVORALocalDivClaimDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnReceipt = MyBase.Columns("Receipt")
            Me.columnClient = MyBase.Columns("Client")
            Me.columnBranch = MyBase.Columns("Branch")
            Me.columnSubDivNo = MyBase.Columns("SubDivNo")
            Me.columnCDSAcct = MyBase.Columns("CDSAcct")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnGrossAmt = MyBase.Columns("GrossAmt")
            Me.columnOSStatus = MyBase.Columns("OSStatus")
            Me.columnNomsChrg = MyBase.Columns("NomsChrg")
            Me.columnBankChrg = MyBase.Columns("BankChrg")
            Me.columnHandChrg = MyBase.Columns("HandChrg")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnVoucherNo = MyBase.Columns("VoucherNo")
            Me.columnLettRefNo = MyBase.Columns("LettRefNo")
            Me.columnCBankCode = MyBase.Columns("CBankCode")
            Me.columnCBankBranch = MyBase.Columns("CBankBranch")
            Me.columnCChqNo = MyBase.Columns("CChqNo")
            Me.columnCChqDate = MyBase.Columns("CChqDate")
            Me.columnCTerritory = MyBase.Columns("CTerritory")
            Me.columnCUnClaimChq = MyBase.Columns("CUnClaimChq")
            Me.columnBankStatDt = MyBase.Columns("BankStatDt")
            Me.columnNBankCode = MyBase.Columns("NBankCode")
            Me.columnNBankBranch = MyBase.Columns("NBankBranch")
            Me.columnNChqNo = MyBase.Columns("NChqNo")
            Me.columnNChqDate = MyBase.Columns("NChqDate")
            Me.columnNTerritory = MyBase.Columns("NTerritory")
            Me.columnNAmount = MyBase.Columns("NAmount")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnTaxPrinted = MyBase.Columns("TaxPrinted")
            Me.columnPaytPrinted = MyBase.Columns("PaytPrinted")
            Me.columnLettPrinted = MyBase.Columns("LettPrinted")
            Me.columnDivVoucher = MyBase.Columns("DivVoucher")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnReceipt = New Global.System.Data.DataColumn("Receipt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt)
            Me.columnClient = New Global.System.Data.DataColumn("Client", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClient)
            Me.columnBranch = New Global.System.Data.DataColumn("Branch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranch)
            Me.columnSubDivNo = New Global.System.Data.DataColumn("SubDivNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubDivNo)
            Me.columnCDSAcct = New Global.System.Data.DataColumn("CDSAcct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCDSAcct)
            Me.columnQty = New Global.System.Data.DataColumn("Qty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnGrossAmt = New Global.System.Data.DataColumn("GrossAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossAmt)
            Me.columnOSStatus = New Global.System.Data.DataColumn("OSStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSStatus)
            Me.columnNomsChrg = New Global.System.Data.DataColumn("NomsChrg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomsChrg)
            Me.columnBankChrg = New Global.System.Data.DataColumn("BankChrg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankChrg)
            Me.columnHandChrg = New Global.System.Data.DataColumn("HandChrg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandChrg)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnVoucherNo = New Global.System.Data.DataColumn("VoucherNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherNo)
            Me.columnLettRefNo = New Global.System.Data.DataColumn("LettRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLettRefNo)
            Me.columnCBankCode = New Global.System.Data.DataColumn("CBankCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBankCode)
            Me.columnCBankBranch = New Global.System.Data.DataColumn("CBankBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBankBranch)
            Me.columnCChqNo = New Global.System.Data.DataColumn("CChqNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCChqNo)
            Me.columnCChqDate = New Global.System.Data.DataColumn("CChqDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCChqDate)
            Me.columnCTerritory = New Global.System.Data.DataColumn("CTerritory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTerritory)
            Me.columnCUnClaimChq = New Global.System.Data.DataColumn("CUnClaimChq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUnClaimChq)
            Me.columnBankStatDt = New Global.System.Data.DataColumn("BankStatDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankStatDt)
            Me.columnNBankCode = New Global.System.Data.DataColumn("NBankCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNBankCode)
            Me.columnNBankBranch = New Global.System.Data.DataColumn("NBankBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNBankBranch)
            Me.columnNChqNo = New Global.System.Data.DataColumn("NChqNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNChqNo)
            Me.columnNChqDate = New Global.System.Data.DataColumn("NChqDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNChqDate)
            Me.columnNTerritory = New Global.System.Data.DataColumn("NTerritory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNTerritory)
            Me.columnNAmount = New Global.System.Data.DataColumn("NAmount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAmount)
            Me.columnRemark = New Global.System.Data.DataColumn("Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.columnTaxPrinted = New Global.System.Data.DataColumn("TaxPrinted", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxPrinted)
            Me.columnPaytPrinted = New Global.System.Data.DataColumn("PaytPrinted", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaytPrinted)
            Me.columnLettPrinted = New Global.System.Data.DataColumn("LettPrinted", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLettPrinted)
            Me.columnDivVoucher = New Global.System.Data.DataColumn("DivVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivVoucher)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnReceipt}, true))
            Me.columnReceipt.AllowDBNull = false
            Me.columnReceipt.Unique = true
            Me.columnReceipt.MaxLength = 19
            Me.columnClient.AllowDBNull = false
            Me.columnClient.MaxLength = 15
            Me.columnBranch.MaxLength = 20
            Me.columnSubDivNo.ReadOnly = true
            Me.columnCDSAcct.MaxLength = 19
            Me.columnQty.AllowDBNull = false
            Me.columnGrossAmt.AllowDBNull = false
            Me.columnOSStatus.ReadOnly = true
            Me.columnOSStatus.MaxLength = 2
            Me.columnNomsChrg.ReadOnly = true
            Me.columnBankChrg.ReadOnly = true
            Me.columnHandChrg.AllowDBNull = false
            Me.columnAmount.ReadOnly = true
            Me.columnVoucherNo.ReadOnly = true
            Me.columnVoucherNo.MaxLength = 1
            Me.columnLettRefNo.ReadOnly = true
            Me.columnLettRefNo.MaxLength = 1
            Me.columnCBankCode.ReadOnly = true
            Me.columnCBankCode.MaxLength = 1
            Me.columnCBankBranch.ReadOnly = true
            Me.columnCBankBranch.MaxLength = 1
            Me.columnCChqNo.ReadOnly = true
            Me.columnCChqNo.MaxLength = 1
            Me.columnCChqDate.AllowDBNull = false
            Me.columnCTerritory.ReadOnly = true
            Me.columnCTerritory.MaxLength = 1
            Me.columnCUnClaimChq.ReadOnly = true
            Me.columnBankStatDt.AllowDBNull = false
            Me.columnNBankCode.ReadOnly = true
            Me.columnNBankCode.MaxLength = 1
            Me.columnNBankBranch.ReadOnly = true
            Me.columnNBankBranch.MaxLength = 1
            Me.columnNChqNo.ReadOnly = true
            Me.columnNChqNo.MaxLength = 1
            Me.columnNChqDate.AllowDBNull = false
            Me.columnNTerritory.ReadOnly = true
            Me.columnNTerritory.MaxLength = 1
            Me.columnNAmount.ReadOnly = true
            Me.columnRemark.AllowDBNull = false
            Me.columnRemark.MaxLength = 2147483647
            Me.columnTaxPrinted.ReadOnly = true
            Me.columnPaytPrinted.ReadOnly = true
            Me.columnLettPrinted.ReadOnly = true
            Me.columnDivVoucher.AllowDBNull = false
            Me.columnDivVoucher.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewTELVORALocalDivClaimRow() As TELVORALocalDivClaimRow
            Return CType(Me.NewRow,TELVORALocalDivClaimRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TELVORALocalDivClaimRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TELVORALocalDivClaimRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TELVORALocalDivClaimRowChanged(Me, New TELVORALocalDivClaimRowChangeEvent(CType(e.Row,TELVORALocalDivClaimRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TELVORALocalDivClaimRowChanging(Me, New TELVORALocalDivClaimRowChangeEvent(CType(e.Row,TELVORALocalDivClaimRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TELVORALocalDivClaimRowDeleted(Me, New TELVORALocalDivClaimRowChangeEvent(CType(e.Row,TELVORALocalDivClaimRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TELVORALocalDivClaimRowDeleting(Me, New TELVORALocalDivClaimRowChangeEvent(CType(e.Row,TELVORALocalDivClaimRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveTELVORALocalDivClaimRow(ByVal row As TELVORALocalDivClaimRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
