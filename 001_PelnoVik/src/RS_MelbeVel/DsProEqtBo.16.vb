' Defines a strongly typed DataTable, nested in the DsProEqtBo DataSet, whose rows hold 32 string,
' integer, decimal and date columns keyed by the Receipt string. InitClass builds the column
' objects, the primary key and the length, null and read-only rules. InitVars instead rebinds the
' column fields by name to columns that already exist, which Clone depends on. Every row the table
' creates comes from NewRowFromBuilder as a TELVORALocalDivClaimRow, which is why the casts in the
' indexer, the add, find and event methods hold. Each row change or delete first raises the base
' DataTable event and then the matching typed event, which carries the typed row and the action.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_MelbeVel
    
    Partial Public Class DsProEqtBo
        Inherits DataSet
        
        Partial Public Class TELVORALocalDivClaimDataTable
            Inherits TypedTableBase(Of TELVORALocalDivClaimRow)
            
            ''' <summary>
            ''' Each column property returns the field that InitClass or InitVars assigned. Callers
            ''' use these to read or write row values by column object instead of by name or
            ''' ordinal, which keeps working if the column order changes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NBankBranchColumn() As DataColumn
                Get
                    Return Me.columnNBankBranch
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NChqNoColumn() As DataColumn
                Get
                    Return Me.columnNChqNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NChqDateColumn() As DataColumn
                Get
                    Return Me.columnNChqDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NTerritoryColumn() As DataColumn
                Get
                    Return Me.columnNTerritory
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NAmountColumn() As DataColumn
                Get
                    Return Me.columnNAmount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarkColumn() As DataColumn
                Get
                    Return Me.columnRemark
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxPrintedColumn() As DataColumn
                Get
                    Return Me.columnTaxPrinted
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaytPrintedColumn() As DataColumn
                Get
                    Return Me.columnPaytPrinted
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LettPrintedColumn() As DataColumn
                Get
                    Return Me.columnLettPrinted
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DivVoucherColumn() As DataColumn
                Get
                    Return Me.columnDivVoucher
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count also counts rows marked Deleted that have not yet been accepted or
            ''' rejected, so this can be larger than the number of live rows. Browsable(false) only
            ''' hides the property from designer property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As TELVORALocalDivClaimRow
                Get
                    ' The cast cannot fail, because NewRowFromBuilder creates every row of this
                    ' table. An index outside 0 to Count - 1 throws from the row collection. A row
                    ' marked Deleted is still returned here, and reading its current values
                    ' throws.
                    Return CType(Me.Rows(index),TELVORALocalDivClaimRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The row must come from this table's NewTELVORALocalDivClaimRow and not be attached yet.
            ''' A row that already belongs to a table is rejected. Constraint checks on Receipt and
            ''' the non-null columns run at this point.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddTELVORALocalDivClaimRow(ByVal row As TELVORALocalDivClaimRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are bound by position, so the 32 parameters must stay in the same order as
            ''' the columns added in InitClass. For example, Receipt goes into slot 0 and the
            ''' Receipt column, and DivVoucher goes into slot 31 and the DivVoucher column.
            ''' Reordering either side silently stores values in the wrong columns, or fails on type
            ''' conversion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddTELVORALocalDivClaimRow(ByVal Receipt As String, ByVal Client As String, ByVal Branch As String, ByVal SubDivNo As Integer, ByVal CDSAcct As String, ByVal Qty As Decimal, ByVal GrossAmt As Decimal, ByVal OSStatus As String, ByVal NomsChrg As Decimal, ByVal BankChrg As Decimal, ByVal HandChrg As Decimal, ByVal Amount As Decimal, ByVal VoucherNo As String, ByVal LettRefNo As String, ByVal CBankCode As String, ByVal CBankBranch As String, ByVal CChqNo As String, ByVal CChqDate As Date, ByVal CTerritory As String, ByVal CUnClaimChq As Integer, ByVal BankStatDt As Date, ByVal NBankCode As String, ByVal NBankBranch As String, ByVal NChqNo As String, ByVal NChqDate As Date, ByVal NTerritory As String, ByVal NAmount As Integer, ByVal Remark As String, ByVal TaxPrinted As Integer, ByVal PaytPrinted As Integer, ByVal LettPrinted As Integer, ByVal DivVoucher As String) As TELVORALocalDivClaimRow
                ' NewRow goes through NewRowFromBuilder, so the cast holds. The row is detached
                ' and holds only column defaults until ItemArray is set.
                Dim rowTELVORALocalDivClaimRow As TELVORALocalDivClaimRow = CType(Me.NewRow,TELVORALocalDivClaimRow)
                Dim columnValuesArray() As Object = New Object() {Receipt, Client, Branch, SubDivNo, CDSAcct, Qty, GrossAmt, OSStatus, NomsChrg, BankChrg, HandChrg, Amount, VoucherNo, LettRefNo, CBankCode, CBankBranch, CChqNo, CChqDate, CTerritory, CUnClaimChq, BankStatDt, NBankCode, NBankBranch, NChqNo, NChqDate, NTerritory, NAmount, Remark, TaxPrinted, PaytPrinted, LettPrinted, DivVoucher}
                ' Values are converted to each column's type as ItemArray is set. A value that
                ' cannot be converted, or a string longer than its column's MaxLength, throws
                ' here, before the row joins the table.
                rowTELVORALocalDivClaimRow.ItemArray = columnValuesArray
                ' If Add throws, the row stays detached and the exception reaches the caller, so
                ' nothing is returned and the table is unchanged.
                Me.Rows.Add(rowTELVORALocalDivClaimRow)
                ' The returned row is already attached, so any further edits to it raise the
                ' changing and changed events below.
                Return rowTELVORALocalDivClaimRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByReceipt(ByVal Receipt As String) As TELVORALocalDivClaimRow
                ' Rows.Find searches the primary key made from Constraint1 in InitClass and
                ' returns Nothing when no row has this Receipt. The key has one column, so the
                ' array holds exactly one value; adding a key column would require a matching
                ' value here.
                Return CType(Me.Rows.Find(New Object() {Receipt}),TELVORALocalDivClaimRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema, meaning the columns and constraints, but no
                ' rows. It builds the new table through CreateInstance, so the cast to this type
                ' holds.
                Dim cln As TELVORALocalDivClaimDataTable = CType(MyBase.Clone,TELVORALocalDivClaimDataTable)
                ' InitVars looks up each column of the copy by name, so that the typed column
                ' properties on the copy return the copy's own columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Base operations that need a fresh table of the same kind, such as Clone and
                ' Copy, call this. It is how they produce this typed table instead of a plain
                ' DataTable.
                Return New TELVORALocalDivClaimDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns(name) returns Nothing when no column of that name exists. Renaming a
                ' column in InitClass without renaming it here leaves the field Nothing, and its
                ' property then returns Nothing.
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
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order AddTELVORALocalDivClaimRow expects in its value
                ' array.
                Me.columnReceipt = New DataColumn("Receipt", GetType(String), Nothing, System.Data.MappingType.Element)
                ' Each Add fixes the column's ordinal, which ItemArray uses. Inserting a column
                ' anywhere but the end shifts every later slot in AddTELVORALocalDivClaimRow.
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
                ' Passing true makes Receipt the table's primary key, which FindByReceipt relies
                ' on. The constraint alone already forces Receipt to be non-null and unique, so a
                ' second row with the same Receipt is rejected when added.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnReceipt}, true))
                Me.columnReceipt.AllowDBNull = false
                Me.columnReceipt.Unique = true
                ' Receipt is capped at 19 characters, Client at 15 and Branch at 20. A longer
                ' string is rejected when assigned.
                Me.columnReceipt.MaxLength = 19
                Me.columnClient.AllowDBNull = false
                Me.columnClient.MaxLength = 15
                ' Branch sets no AllowDBNull rule, so unlike Receipt and Client it may be left
                ' DBNull.
                Me.columnBranch.MaxLength = 20
                ' Values in ReadOnly columns are set when a row is built, as through ItemArray in
                ' AddTELVORALocalDivClaimRow. They are not meant to be edited afterwards.
                Me.columnSubDivNo.ReadOnly = true
                ' CDSAcct shares the 19-character cap of Receipt but, unlike Receipt, may be null
                ' and may repeat.
                Me.columnCDSAcct.MaxLength = 19
                ' Qty and GrossAmt must hold a decimal value before a row can be added; DBNull is
                ' rejected.
                Me.columnQty.AllowDBNull = false
                Me.columnGrossAmt.AllowDBNull = false
                Me.columnOSStatus.ReadOnly = true
                Me.columnOSStatus.MaxLength = 2
                Me.columnNomsChrg.ReadOnly = true
                Me.columnBankChrg.ReadOnly = true
                ' HandChrg is required, while its neighbouring charge columns NomsChrg and
                ' BankChrg are only marked ReadOnly and may stay DBNull.
                Me.columnHandChrg.AllowDBNull = false
                Me.columnAmount.ReadOnly = true
                Me.columnVoucherNo.ReadOnly = true
                ' From here on, several string columns are capped at one character. Assigning a
                ' two-character value to any of them, such as VoucherNo or CBankCode, throws.
                Me.columnVoucherNo.MaxLength = 1
                Me.columnLettRefNo.ReadOnly = true
                Me.columnLettRefNo.MaxLength = 1
                Me.columnCBankCode.ReadOnly = true
                Me.columnCBankCode.MaxLength = 1
                Me.columnCBankBranch.ReadOnly = true
                Me.columnCBankBranch.MaxLength = 1
                Me.columnCChqNo.ReadOnly = true
                Me.columnCChqNo.MaxLength = 1
                ' CChqDate is required even though the other C-prefixed cheque columns around it
                ' may be null.
                Me.columnCChqDate.AllowDBNull = false
                Me.columnCTerritory.ReadOnly = true
                Me.columnCTerritory.MaxLength = 1
                Me.columnCUnClaimChq.ReadOnly = true
                ' BankStatDt and, below, NChqDate must hold dates, so the value overload of
                ' AddTELVORALocalDivClaimRow always supplies them as Date arguments.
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
                ' 2147483647 is Integer.MaxValue, so Remark has no practical length cap. It is
                ' still required, so it must be at least an empty string, never DBNull.
                Me.columnRemark.MaxLength = 2147483647
                Me.columnTaxPrinted.ReadOnly = true
                Me.columnPaytPrinted.ReadOnly = true
                Me.columnLettPrinted.ReadOnly = true
                Me.columnDivVoucher.AllowDBNull = false
                ' DivVoucher is required and capped at 40 characters.
                Me.columnDivVoucher.MaxLength = 40
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewTELVORALocalDivClaimRow() As TELVORALocalDivClaimRow
                ' Returns a detached row with column defaults. It must be filled, including every
                ' non-null column, before it is passed to AddTELVORALocalDivClaimRow.
                Return CType(Me.NewRow,TELVORALocalDivClaimRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Makes every row this table creates a TELVORALocalDivClaimRow. The casts in Item,
                ' NewTELVORALocalDivClaimRow and the event overrides rely on this.
                Return New TELVORALocalDivClaimRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' This must name the same type that NewRowFromBuilder creates. The base class uses
                ' it whenever it needs the table's row type, for example when it builds arrays of
                ' this table's rows.
                Return GetType(TELVORALocalDivClaimRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the untyped RowChanged event run
                ' before handlers of the typed event.
                MyBase.OnRowChanged(e)
                ' The event's backing field is Nothing while no handler is attached. The check
                ' skips building the typed event argument in that case.
                If (Not (Me.TELVORALocalDivClaimRowChangedEvent) Is Nothing) Then
                    RaiseEvent TELVORALocalDivClaimRowChanged(Me, New TELVORALocalDivClaimRowChangeEvent(CType(e.Row,TELVORALocalDivClaimRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Changing fires before the change is stored. An exception thrown by a handler,
                ' either untyped or typed, propagates out of the call that made the edit or add.
                MyBase.OnRowChanging(e)
                If (Not (Me.TELVORALocalDivClaimRowChangingEvent) Is Nothing) Then
                    RaiseEvent TELVORALocalDivClaimRowChanging(Me, New TELVORALocalDivClaimRowChangeEvent(CType(e.Row,TELVORALocalDivClaimRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time Deleted fires, the row's state is Deleted. Handlers cannot read its
                ' current values and must use DataRowVersion.Original instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me.TELVORALocalDivClaimRowDeletedEvent) Is Nothing) Then
                    RaiseEvent TELVORALocalDivClaimRowDeleted(Me, New TELVORALocalDivClaimRowChangeEvent(CType(e.Row,TELVORALocalDivClaimRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting fires while the row is still readable, which is the last point at which
                ' its current values can be inspected.
                MyBase.OnRowDeleting(e)
                If (Not (Me.TELVORALocalDivClaimRowDeletingEvent) Is Nothing) Then
                    RaiseEvent TELVORALocalDivClaimRowDeleting(Me, New TELVORALocalDivClaimRowChangeEvent(CType(e.Row,TELVORALocalDivClaimRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveTELVORALocalDivClaimRow(ByVal row As TELVORALocalDivClaimRow)
                ' Remove takes the row out of the collection at once, unlike calling Delete on the
                ' row, which keeps it in the table as Deleted until AcceptChanges. A removed row
                ' is therefore no longer visible to later code that looks at row states to find
                ' deletions.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
