' Continues a typed ADO.NET table nested in the DsProEqtBo DataSet: 32 columns of receipt, client,
' share quantity, charge, old and new bank and cheque, remark and print-flag values, keyed by a
' unique Receipt string. InitClass creates the columns in a fixed order and sets the key, null,
' length and ReadOnly rules. InitVars points the column fields at an existing schema by name, and
' Clone relies on it. NewRow goes through NewRowFromBuilder, so rows arrive typed, and
' AddTELVORALocalDivClaimRow fills them by position in that column order. The OnRow overrides pass
' base row events on as typed events.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Serialization

Namespace RS_Transaction
    
    Partial Public Class DsProEqtBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class TELVORALocalDivClaimDataTable
            Inherits Global.System.Data.TypedTableBase(Of TELVORALocalDivClaimRow)
            
            ''' <summary>
            ''' Returns the NBankBranch column so callers can index rows or build expressions by
            ''' column object rather than by name string. The field comes from InitClass or is
            ''' rebound by InitVars, so it belongs to this table instance. NBankBranch is a ReadOnly
            ''' String column that accepts at most one character.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property NBankBranchColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNBankBranch
                End Get
            End Property
            
            ''' <summary>
            ''' Column accessor for NChqNo, a ReadOnly String column that InitClass limits to one
            ''' character. A longer value is rejected with an ArgumentException when it is assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property NChqNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNChqNo
                End Get
            End Property
            
            ''' <summary>
            ''' Column accessor for NChqDate, a Date column with AllowDBNull false. A row whose
            ''' NChqDate is still null cannot be added to the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property NChqDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNChqDate
                End Get
            End Property
            
            ''' <summary>
            ''' Column accessor for NTerritory, a ReadOnly String column limited to one character,
            ''' like the other old and new bank and cheque text columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property NTerritoryColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNTerritory
                End Get
            End Property
            
            ''' <summary>
            ''' Column accessor for NAmount. It is typed Integer, while Amount is Decimal, so the
            ''' two amounts do not share a type. The add function's NAmount parameter is also
            ''' Integer and is stored without conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property NAmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNAmount
                End Get
            End Property
            
            ''' <summary>
            ''' Column accessor for Remark, a required String column. Its MaxLength equals
            ''' Integer.MaxValue, so the table itself sets no practical cap on its length.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property RemarkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemark
                End Get
            End Property
            
            ''' <summary>
            ''' Column accessor for TaxPrinted, a ReadOnly Integer column. Nothing requires a value,
            ''' so the column may stay null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property TaxPrintedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxPrinted
                End Get
            End Property
            
            ''' <summary>
            ''' Column accessor for PaytPrinted, a ReadOnly Integer column with the same rules as
            ''' TaxPrinted and LettPrinted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PaytPrintedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaytPrinted
                End Get
            End Property
            
            ''' <summary>
            ''' Column accessor for LettPrinted, a ReadOnly Integer column that may be null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property LettPrintedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLettPrinted
                End Get
            End Property
            
            ''' <summary>
            ''' Column accessor for DivVoucher, a required String column of at most 40 characters.
            ''' It is the last column, position 31 in ItemArray.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DivVoucherColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDivVoucher
                End Get
            End Property
            
            ''' <summary>
            ''' Reads Rows.Count, so rows marked Deleted but not yet accepted are still counted.
            ''' Rows taken out through RemoveTELVORALocalDivClaimRow are not. Browsable(false) keeps
            ''' the property out of designer property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default property, so table(i) yields a typed row by zero-based position in Rows. An
            ''' index outside 0 to Count - 1 makes the Rows indexer throw IndexOutOfRangeException.
            ''' The cast holds because NewRowFromBuilder creates every row this table makes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As TELVORALocalDivClaimRow
                Get
                    Return CType(Me.Rows(index),TELVORALocalDivClaimRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging after the base handling. Handlers get this table as sender
            ''' plus the typed row and the DataRowAction from the base event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event TELVORALocalDivClaimRowChanging As TELVORALocalDivClaimRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after a row change has been applied, carrying the typed row
            ''' and its action.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event TELVORALocalDivClaimRowChanged As TELVORALocalDivClaimRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before a row is marked deleted. Handlers see the typed row
            ''' while it still holds its values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event TELVORALocalDivClaimRowDeleting As TELVORALocalDivClaimRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base deletion handling finishes.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event TELVORALocalDivClaimRowDeleted As TELVORALocalDivClaimRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built beforehand, normally from NewTELVORALocalDivClaimRow. Rows.Add
            ''' rejects with an exception a row that belongs to another table, one already in this
            ''' one, one that leaves a required column null, or one whose Receipt is already
            ''' present. A row rejected for a null or a duplicate stays detached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddTELVORALocalDivClaimRow(ByVal row As TELVORALocalDivClaimRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call. Values are matched to columns only by position,
            ''' so the parameter order must stay in step with the column order InitClass uses.
            ''' </summary>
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
                ' The row is detached at this point and takes no part in constraint checks until
                ' Rows.Add.
                Dim rowTELVORALocalDivClaimRow As TELVORALocalDivClaimRow = CType(Me.NewRow,TELVORALocalDivClaimRow)
                ' Positions follow InitClass: index 0 is Receipt, 5 is Qty, 17 is CChqDate, 31 is
                ' DivVoucher. Swapping two String parameters compiles and silently stores values
                ' in the wrong columns. A Nothing String leaves its column null, so Nothing for
                ' Receipt, Client, Remark or DivVoucher makes the Add below throw.
                Dim columnValuesArray() As Object = New Object() {Receipt, Client, Branch, SubDivNo, CDSAcct, Qty, GrossAmt, OSStatus, NomsChrg, BankChrg, HandChrg, Amount, VoucherNo, LettRefNo, CBankCode, CBankBranch, CChqNo, CChqDate, CTerritory, CUnClaimChq, BankStatDt, NBankCode, NBankBranch, NChqNo, NChqDate, NTerritory, NAmount, Remark, TaxPrinted, PaytPrinted, LettPrinted, DivVoucher}
                ' Assigning ItemArray applies each column's type and length rules, so bad input
                ' fails here, before the row is added. For example, an OSStatus of "ABC" is 3
                ' characters against a MaxLength of 2, and a VoucherNo of "12" is 2 against 1;
                ' each throws an ArgumentException.
                rowTELVORALocalDivClaimRow.ItemArray = columnValuesArray
                ' Constraint checks run here: a duplicate Receipt fails Constraint1, and a null in
                ' a required column fails its AllowDBNull rule. Either way the row is not added.
                Me.Rows.Add(rowTELVORALocalDivClaimRow)
                ' Returns the same row instance that is now in Rows, so callers can read or change
                ' it further.
                Return rowTELVORALocalDivClaimRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches the primary key that Constraint1 sets on Receipt. The one-element
            ''' array matches that one-column key. The result is Nothing when no row has that
            ''' Receipt.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByReceipt(ByVal Receipt As String) As TELVORALocalDivClaimRow
                Return CType(Me.Rows.Find(New Object() {Receipt}),TELVORALocalDivClaimRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone makes the copy through CreateInstance and copies the schema but
                ' no rows, so the result can be cast to this typed class.
                Dim cln As TELVORALocalDivClaimDataTable = CType(MyBase.Clone,TELVORALocalDivClaimDataTable)
                ' Rebinds the copy's column fields to its own columns by name. Without this call
                ' its typed accessors would not point at the columns the copy actually holds.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone and Copy call this, so copies are instances of this typed table,
                ' not a plain DataTable.
                Return New TELVORALocalDivClaimDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name in the existing Columns collection instead of creating
            ''' it. A name missing from the schema yields Nothing for that field, so these strings
            ''' must match the names used in InitClass exactly.
            ''' </summary>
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
                ' The order in which columns are added fixes each column's position in ItemArray.
                ' AddTELVORALocalDivClaimRow relies on that order.
                Me.columnReceipt = New Global.System.Data.DataColumn("Receipt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' Adding the column right after creating it keeps the collection order equal to
                ' the order of the assignments, which fixes each ItemArray position.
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
                ' The final true makes Receipt the primary key. FindByReceipt needs that key, and
                ' a second row with an existing Receipt is refused with a ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnReceipt}, true))
                ' Receipt must be present and at most 19 characters. Unique repeats the rule
                ' Constraint1 already enforces on the same column.
                Me.columnReceipt.AllowDBNull = false
                Me.columnReceipt.Unique = true
                Me.columnReceipt.MaxLength = 19
                ' Client is required and limited to 15 characters. Branch below is optional but
                ' limited to 20.
                Me.columnClient.AllowDBNull = false
                Me.columnClient.MaxLength = 15
                Me.columnBranch.MaxLength = 20
                ' ReadOnly columns such as SubDivNo get no AllowDBNull rule, so they may stay
                ' null. Their values have to be given before the row is added, through the add
                ' function or on a new row.
                Me.columnSubDivNo.ReadOnly = true
                Me.columnCDSAcct.MaxLength = 19
                ' Qty and GrossAmt are required Decimals. The add function always fills them
                ' because its Decimal parameters cannot be Nothing.
                Me.columnQty.AllowDBNull = false
                Me.columnGrossAmt.AllowDBNull = false
                Me.columnOSStatus.ReadOnly = true
                Me.columnOSStatus.MaxLength = 2
                Me.columnNomsChrg.ReadOnly = true
                Me.columnBankChrg.ReadOnly = true
                ' HandChrg is required, while the neighbouring NomsChrg, BankChrg and Amount
                ' columns are ReadOnly and nullable.
                Me.columnHandChrg.AllowDBNull = false
                Me.columnAmount.ReadOnly = true
                Me.columnVoucherNo.ReadOnly = true
                ' This and the following old and new bank, cheque and territory text columns hold
                ' at most one character each. Any longer assigned value throws.
                Me.columnVoucherNo.MaxLength = 1
                Me.columnLettRefNo.ReadOnly = true
                Me.columnLettRefNo.MaxLength = 1
                Me.columnCBankCode.ReadOnly = true
                Me.columnCBankCode.MaxLength = 1
                Me.columnCBankBranch.ReadOnly = true
                Me.columnCBankBranch.MaxLength = 1
                Me.columnCChqNo.ReadOnly = true
                Me.columnCChqNo.MaxLength = 1
                ' The old cheque date, bank statement date and new cheque date are all required.
                ' The add function always supplies them because its Date parameters cannot be
                ' Nothing. A row built through NewTELVORALocalDivClaimRow must set them before it
                ' is added.
                Me.columnCChqDate.AllowDBNull = false
                Me.columnCTerritory.ReadOnly = true
                Me.columnCTerritory.MaxLength = 1
                Me.columnCUnClaimChq.ReadOnly = true
                ' BankStatDt is required, like CChqDate above and NChqDate below.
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
                ' Remark is required, so an empty string is accepted but a null Remark stops the
                ' row from being added.
                Me.columnRemark.AllowDBNull = false
                Me.columnRemark.MaxLength = 2147483647
                Me.columnTaxPrinted.ReadOnly = true
                Me.columnPaytPrinted.ReadOnly = true
                Me.columnLettPrinted.ReadOnly = true
                ' DivVoucher is required and limited to 40 characters.
                Me.columnDivVoucher.AllowDBNull = false
                Me.columnDivVoucher.MaxLength = 40
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewTELVORALocalDivClaimRow() As TELVORALocalDivClaimRow
                ' The new row starts detached, with every column null. Set Receipt, Client, Qty,
                ' GrossAmt, HandChrg, CChqDate, BankStatDt, NChqDate, Remark and DivVoucher before
                ' AddTELVORALocalDivClaimRow, or the add throws. Set the ReadOnly columns now
                ' too, because they are fixed once the row is added.
                Return CType(Me.NewRow,TELVORALocalDivClaimRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow builds rows through this override. That is why the casts to
                ' TELVORALocalDivClaimRow after NewRow succeed.
                Return New TELVORALocalDivClaimRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' The base table uses this type when it creates row arrays, for example in Select,
                ' so those arrays can be cast to arrays of TELVORALocalDivClaimRow.
                Return GetType(TELVORALocalDivClaimRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handling runs before the typed event, so base RowChanged handlers are
                ' called before TELVORALocalDivClaimRowChanged handlers.
                MyBase.OnRowChanged(e)
                ' Checks the event's backing delegate so that no event arguments are built when
                ' nobody has subscribed.
                If (Not (Me.TELVORALocalDivClaimRowChangedEvent) Is Nothing) Then
                    RaiseEvent TELVORALocalDivClaimRowChanged(Me, New TELVORALocalDivClaimRowChangeEvent(CType(e.Row,TELVORALocalDivClaimRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base RowChanging runs first, then the typed event. Both fire while the
                ' change is still pending.
                MyBase.OnRowChanging(e)
                If (Not (Me.TELVORALocalDivClaimRowChangingEvent) Is Nothing) Then
                    RaiseEvent TELVORALocalDivClaimRowChanging(Me, New TELVORALocalDivClaimRowChangeEvent(CType(e.Row,TELVORALocalDivClaimRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base deleted handling runs first. The typed event then passes on the same row
                ' and action.
                MyBase.OnRowDeleted(e)
                If (Not (Me.TELVORALocalDivClaimRowDeletedEvent) Is Nothing) Then
                    RaiseEvent TELVORALocalDivClaimRowDeleted(Me, New TELVORALocalDivClaimRowChangeEvent(CType(e.Row,TELVORALocalDivClaimRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base deleting handling runs first, then the typed deleting event is raised if it
                ' has subscribers.
                MyBase.OnRowDeleting(e)
                If (Not (Me.TELVORALocalDivClaimRowDeletingEvent) Is Nothing) Then
                    RaiseEvent TELVORALocalDivClaimRowDeleting(Me, New TELVORALocalDivClaimRowChangeEvent(CType(e.Row,TELVORALocalDivClaimRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveTELVORALocalDivClaimRow(ByVal row As TELVORALocalDivClaimRow)
                ' Rows.Remove takes the row out of the collection at once instead of leaving it
                ' marked Deleted, so Count drops and no deleted row stays behind for later change
                ' tracking.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
