' Typed DataTable with 32 columns per row, keyed by Receipt as a unique, non-null primary key.
' InitClass builds the columns in a fixed order and sets their types, lengths, null rules and
' read-only flags. InitVars rebinds the cached column fields by name, which Clone needs after the
' base class copies the schema. Rows come from NewRow, are filled by position in
' AddTELVORALocalDivClaimRow, and are checked against the constraints only when Rows.Add attaches
' them. FindByReceipt reads rows back through the primary key, and the four row-event overrides
' pass each base notification on as a typed event once the base handlers have run.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_UnitPricing
Partial Public Class DsProEqtBo
    Inherits DataSet
    
    Partial Public Class TELVORALocalDivClaimDataTable
        Inherits TypedTableBase(Of TELVORALocalDivClaimRow)
        
        ''' <summary>
        ''' Each column property returns the field that InitClass or InitVars set, not a fresh
        ''' lookup in Columns. A copied table returns its own columns only because Clone calls
        ''' InitVars.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NBankBranchColumn() As DataColumn
            Get
                Return Me.columnNBankBranch
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NChqNoColumn() As DataColumn
            Get
                Return Me.columnNChqNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NChqDateColumn() As DataColumn
            Get
                Return Me.columnNChqDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NTerritoryColumn() As DataColumn
            Get
                Return Me.columnNTerritory
            End Get
        End Property
        
        ''' <summary>
        ''' NAmount is typed Integer, while Amount is Decimal. The add overload takes NAmount as
        ''' Integer, so a fractional value has to be converted before it reaches this column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NAmountColumn() As DataColumn
            Get
                Return Me.columnNAmount
            End Get
        End Property
        
        ''' <summary>
        ''' Remark is one of the non-null columns and has no practical length cap, because InitClass
        ''' sets its MaxLength to Int32.MaxValue.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RemarkColumn() As DataColumn
            Get
                Return Me.columnRemark
            End Get
        End Property
        
        ''' <summary>
        ''' TaxPrinted, PaytPrinted and LettPrinted are Integer columns marked ReadOnly in
        ''' InitClass. Once a row is in the table, assigning them through the row throws
        ''' ReadOnlyException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TaxPrintedColumn() As DataColumn
            Get
                Return Me.columnTaxPrinted
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PaytPrintedColumn() As DataColumn
            Get
                Return Me.columnPaytPrinted
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LettPrintedColumn() As DataColumn
            Get
                Return Me.columnLettPrinted
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DivVoucherColumn() As DataColumn
            Get
                Return Me.columnDivVoucher
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted but not yet accepted. It does
        ''' not count detached rows from NewTELVORALocalDivClaimRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes by position in Rows, not by Receipt, and an index outside 0 to Count - 1 throws.
        ''' The cast cannot fail because NewRowFromBuilder creates every row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TELVORALocalDivClaimRow
            Get
                Return CType(Me.Rows(index),TELVORALocalDivClaimRow)
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddTELVORALocalDivClaimRow(ByVal row As TELVORALocalDivClaimRow)
            ' The row must come from this table's NewTELVORALocalDivClaimRow and must not be added
            ' yet. A row from another table or one already added throws ArgumentException.
            ' Constraint checks on Receipt and the non-null columns run here.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Each argument fills the column at the same position, so the parameter order must match
        ''' the Add order in InitClass. For example, Receipt goes to column 0, CChqDate to 17,
        ''' NAmount to 26 and DivVoucher to 31. Adding, removing or moving a column in InitClass
        ''' without changing this list puts values in the wrong columns or makes the ItemArray
        ''' assignment throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddTELVORALocalDivClaimRow(ByVal Receipt As String, ByVal Client As String, ByVal Branch As String, ByVal SubDivNo As Integer, ByVal CDSAcct As String, ByVal Qty As Decimal, ByVal GrossAmt As Decimal, ByVal OSStatus As String, ByVal NomsChrg As Decimal, ByVal BankChrg As Decimal, ByVal HandChrg As Decimal, ByVal Amount As Decimal, ByVal VoucherNo As String, ByVal LettRefNo As String, ByVal CBankCode As String, ByVal CBankBranch As String, ByVal CChqNo As String, ByVal CChqDate As Date, ByVal CTerritory As String, ByVal CUnClaimChq As Integer, ByVal BankStatDt As Date, ByVal NBankCode As String, ByVal NBankBranch As String, ByVal NChqNo As String, ByVal NChqDate As Date, ByVal NTerritory As String, ByVal NAmount As Integer, ByVal Remark As String, ByVal TaxPrinted As Integer, ByVal PaytPrinted As Integer, ByVal LettPrinted As Integer, ByVal DivVoucher As String) As TELVORALocalDivClaimRow
            Dim rowTELVORALocalDivClaimRow As TELVORALocalDivClaimRow = CType(Me.NewRow,TELVORALocalDivClaimRow)
            Dim columnValuesArray() As Object = New Object() {Receipt, Client, Branch, SubDivNo, CDSAcct, Qty, GrossAmt, OSStatus, NomsChrg, BankChrg, HandChrg, Amount, VoucherNo, LettRefNo, CBankCode, CBankBranch, CChqNo, CChqDate, CTerritory, CUnClaimChq, BankStatDt, NBankCode, NBankBranch, NChqNo, NChqDate, NTerritory, NAmount, Remark, TaxPrinted, PaytPrinted, LettPrinted, DivVoucher}
            ' Assigning ItemArray converts each value to its column's type and applies MaxLength
            ' before the row is attached. A Nothing element leaves that field at its default of
            ' DBNull, so a Nothing Receipt, Client, Remark or DivVoucher is rejected when Rows.Add
            ' checks the non-null rule.
            rowTELVORALocalDivClaimRow.ItemArray = columnValuesArray
            ' Attaching the row enforces the Receipt primary key, so a receipt already in the
            ' table throws ConstraintException and the row is not added. A successful add raises
            ' the changing and changed events with the Add action, which the overrides below
            ' forward as typed events.
            Me.Rows.Add(rowTELVORALocalDivClaimRow)
            Return rowTELVORALocalDivClaimRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByReceipt(ByVal Receipt As String) As TELVORALocalDivClaimRow
            ' Rows.Find searches the primary key that Constraint1 sets in InitClass, so one
            ' Receipt string is the whole key. It returns Nothing when no row matches, so callers
            ' must check before using the result.
            Return CType(Me.Rows.Find(New Object() {Receipt}),TELVORALocalDivClaimRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone gets its new table from CreateInstance, which is why the cast to this
            ' type holds, and then copies the schema. InitVars then points the copy's column
            ' fields at the copy's own columns, looked up by name. Without it the copy's column
            ' properties would not return the copy's columns.
            Dim cln As TELVORALocalDivClaimDataTable = CType(MyBase.Clone,TELVORALocalDivClaimDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this when it clones or copies the table, so copies keep the
            ' typed class instead of falling back to a plain DataTable.
            Return New TELVORALocalDivClaimDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookup is by name, so each string must match a name used in InitClass exactly. An
            ' unknown name gives Nothing, and the matching column property then returns Nothing.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these Add calls fixes each column's ordinal, which
            ' AddTELVORALocalDivClaimRow relies on.
            Me.columnReceipt = New DataColumn("Receipt", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Adding the column to the collection fixes its ordinal. Receipt is added first, so it
            ' is index 0 in ItemArray.
            MyBase.Columns.Add(Me.columnReceipt)
            Me.columnClient = New DataColumn("Client", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClient)
            Me.columnBranch = New DataColumn("Branch", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranch)
            Me.columnSubDivNo = New DataColumn("SubDivNo", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubDivNo)
            Me.columnCDSAcct = New DataColumn("CDSAcct", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCDSAcct)
            Me.columnQty = New DataColumn("Qty", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnGrossAmt = New DataColumn("GrossAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossAmt)
            Me.columnOSStatus = New DataColumn("OSStatus", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSStatus)
            Me.columnNomsChrg = New DataColumn("NomsChrg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomsChrg)
            Me.columnBankChrg = New DataColumn("BankChrg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankChrg)
            Me.columnHandChrg = New DataColumn("HandChrg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandChrg)
            Me.columnAmount = New DataColumn("Amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnVoucherNo = New DataColumn("VoucherNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherNo)
            Me.columnLettRefNo = New DataColumn("LettRefNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLettRefNo)
            Me.columnCBankCode = New DataColumn("CBankCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBankCode)
            Me.columnCBankBranch = New DataColumn("CBankBranch", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBankBranch)
            Me.columnCChqNo = New DataColumn("CChqNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCChqNo)
            Me.columnCChqDate = New DataColumn("CChqDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCChqDate)
            Me.columnCTerritory = New DataColumn("CTerritory", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTerritory)
            Me.columnCUnClaimChq = New DataColumn("CUnClaimChq", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUnClaimChq)
            Me.columnBankStatDt = New DataColumn("BankStatDt", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankStatDt)
            Me.columnNBankCode = New DataColumn("NBankCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNBankCode)
            Me.columnNBankBranch = New DataColumn("NBankBranch", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNBankBranch)
            Me.columnNChqNo = New DataColumn("NChqNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNChqNo)
            Me.columnNChqDate = New DataColumn("NChqDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNChqDate)
            Me.columnNTerritory = New DataColumn("NTerritory", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNTerritory)
            Me.columnNAmount = New DataColumn("NAmount", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAmount)
            Me.columnRemark = New DataColumn("Remark", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.columnTaxPrinted = New DataColumn("TaxPrinted", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxPrinted)
            Me.columnPaytPrinted = New DataColumn("PaytPrinted", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaytPrinted)
            Me.columnLettPrinted = New DataColumn("LettPrinted", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLettPrinted)
            Me.columnDivVoucher = New DataColumn("DivVoucher", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivVoucher)
            ' Passing true makes this unique constraint the table's primary key. FindByReceipt and
            ' Rows.Find depend on that key.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnReceipt}, true))
            Me.columnReceipt.AllowDBNull = false
            Me.columnReceipt.Unique = true
            ' A Receipt longer than 19 characters throws ArgumentException when assigned, so a
            ' 20-character receipt is rejected before Rows.Add runs.
            Me.columnReceipt.MaxLength = 19
            ' Client must be set and may hold up to 15 characters. Branch and CDSAcct below may be
            ' DBNull but are capped at 20 and 19 characters.
            Me.columnClient.AllowDBNull = false
            Me.columnClient.MaxLength = 15
            Me.columnBranch.MaxLength = 20
            ' Read-only columns cannot be assigned through a row once it is in the table; doing so
            ' throws ReadOnlyException. New values for these fields go in through ItemArray before
            ' the row is added.
            Me.columnSubDivNo.ReadOnly = true
            Me.columnCDSAcct.MaxLength = 19
            ' Qty and GrossAmt are required Decimal columns. Rows built by the add overload always
            ' supply them, since Decimal parameters cannot be Nothing.
            Me.columnQty.AllowDBNull = false
            Me.columnGrossAmt.AllowDBNull = false
            Me.columnOSStatus.ReadOnly = true
            ' OSStatus holds at most two characters, so a three-character status throws
            ' ArgumentException on assignment.
            Me.columnOSStatus.MaxLength = 2
            Me.columnNomsChrg.ReadOnly = true
            Me.columnBankChrg.ReadOnly = true
            ' HandChrg is the only charge column that is required and not read-only. NomsChrg and
            ' BankChrg may stay DBNull, but they cannot be changed once the row is added.
            Me.columnHandChrg.AllowDBNull = false
            Me.columnAmount.ReadOnly = true
            Me.columnVoucherNo.ReadOnly = true
            ' VoucherNo, LettRefNo and the bank, branch, cheque number and territory columns
            ' accept at most one character each. Longer text throws ArgumentException on
            ' assignment, including through ItemArray in AddTELVORALocalDivClaimRow.
            Me.columnVoucherNo.MaxLength = 1
            Me.columnLettRefNo.ReadOnly = true
            Me.columnLettRefNo.MaxLength = 1
            Me.columnCBankCode.ReadOnly = true
            Me.columnCBankCode.MaxLength = 1
            Me.columnCBankBranch.ReadOnly = true
            Me.columnCBankBranch.MaxLength = 1
            Me.columnCChqNo.ReadOnly = true
            Me.columnCChqNo.MaxLength = 1
            ' CChqDate, NChqDate and BankStatDt are required. Rows built through
            ' AddTELVORALocalDivClaimRow always get them because Date parameters cannot be Nothing.
            Me.columnCChqDate.AllowDBNull = false
            Me.columnCTerritory.ReadOnly = true
            Me.columnCTerritory.MaxLength = 1
            Me.columnCUnClaimChq.ReadOnly = true
            ' BankStatDt must be non-null like the two cheque dates, so a row filled field by
            ' field must set it before Rows.Add.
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
            ' Remark must be non-null, so a row added with a Nothing remark is rejected. An empty
            ' string passes the null check.
            Me.columnRemark.AllowDBNull = false
            Me.columnRemark.MaxLength = 2147483647
            Me.columnTaxPrinted.ReadOnly = true
            Me.columnPaytPrinted.ReadOnly = true
            Me.columnLettPrinted.ReadOnly = true
            ' DivVoucher must be non-null and at most 40 characters, so a 41-character voucher
            ' throws on assignment and a Nothing one fails at Rows.Add.
            Me.columnDivVoucher.AllowDBNull = false
            Me.columnDivVoucher.MaxLength = 40
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewTELVORALocalDivClaimRow() As TELVORALocalDivClaimRow
            ' The row is detached until passed to AddTELVORALocalDivClaimRow. Until then it is not
            ' found by FindByReceipt, not counted, and not checked against the Receipt constraint.
            Return CType(Me.NewRow,TELVORALocalDivClaimRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow calls this, so every new row is a TELVORALocalDivClaimRow. That is why the CType
            ' casts in AddTELVORALocalDivClaimRow and NewTELVORALocalDivClaimRow cannot fail.
            Return New TELVORALocalDivClaimRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(TELVORALocalDivClaimRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call runs first and raises the untyped RowChanged event, so handlers of
            ' that event run before the typed one.
            MyBase.OnRowChanged(e)
            ' The event field is Nothing while no handler is attached, and the check skips
            ' building the typed arguments in that case. The same pattern is repeated in the three
            ' overrides below.
            If (Not (Me.TELVORALocalDivClaimRowChangedEvent) Is Nothing) Then
                ' e.Action carries the kind of change, such as Add, Change or Commit, unchanged
                ' from the base notification.
                RaiseEvent TELVORALocalDivClaimRowChanged(Me, New TELVORALocalDivClaimRowChangeEvent(CType(e.Row,TELVORALocalDivClaimRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' This runs before the change is applied. An exception thrown by a handler propagates
            ' out of the call that started the change, such as Rows.Add, and the row is not
            ' changed.
            MyBase.OnRowChanging(e)
            If (Not (Me.TELVORALocalDivClaimRowChangingEvent) Is Nothing) Then
                RaiseEvent TELVORALocalDivClaimRowChanging(Me, New TELVORALocalDivClaimRowChangeEvent(CType(e.Row,TELVORALocalDivClaimRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By the time this runs the row is in the Deleted state, so handlers reading its
            ' current field values get DeletedRowInaccessibleException. Only its original values
            ' can be read.
            MyBase.OnRowDeleted(e)
            If (Not (Me.TELVORALocalDivClaimRowDeletedEvent) Is Nothing) Then
                RaiseEvent TELVORALocalDivClaimRowDeleted(Me, New TELVORALocalDivClaimRowChangeEvent(CType(e.Row,TELVORALocalDivClaimRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' This runs before the row is marked Deleted, so its current values can still be read
            ' here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.TELVORALocalDivClaimRowDeletingEvent) Is Nothing) Then
                RaiseEvent TELVORALocalDivClaimRowDeleting(Me, New TELVORALocalDivClaimRowChangeEvent(CType(e.Row,TELVORALocalDivClaimRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveTELVORALocalDivClaimRow(ByVal row As TELVORALocalDivClaimRow)
            ' Rows.Remove takes the row out of the table at once instead of marking it Deleted.
            ' The row is no longer counted, FindByReceipt no longer finds it, and its Receipt may
            ' be reused by a new row.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
