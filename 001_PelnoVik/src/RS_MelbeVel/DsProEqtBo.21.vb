' Strongly typed row classes for four tables of one typed DataSet, each reading and writing cells
' through the untyped DataRow indexer. Each row keeps a reference to its owning typed DataTable
' and passes that table's DataColumn objects to the indexer, so every property is a typed cast
' over the Object value stored in the cell. The TELVORALocalDivClaim members come in Is…Null and
' Set…Null pairs that test for or store DBNull, letting callers check a cell before casting it.
' The other classes build each row from a DataRowBuilder that the owning table supplies. Their
' constructor caches the typed table, which every accessor then reads.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_MelbeVel
Partial Public Class DsProEqtBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TELVORALocalDivClaimRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Clears SubDivNo by storing DBNull through the row indexer. The indexer enforces the
        ''' column's own rules, so if that column has AllowDBNull set to False this call throws
        ''' NoNullAllowedException and the cell is not cleared.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSubDivNoNull()
            ' Convert.DBNull is the same singleton as DBNull.Value, so IsNull reports True for
            ' this column afterwards. On an Unchanged row that is attached to a table, the write
            ' also moves RowState to Modified.
            Me(Me.tableTELVORALocalDivClaim.SubDivNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when the CDSAcct cell holds DBNull. Test it before casting the cell to a
        ''' typed value, because a DBNull cell cannot be cast to a value type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCDSAcctNull() As Boolean
            ' IsNull(DataColumn) reads the row's default version. That is the proposed value while
            ' an edit is open and the current value otherwise, so a SetCDSAcctNull made after
            ' BeginEdit is already visible here before EndEdit.
            Return Me.IsNull(Me.tableTELVORALocalDivClaim.CDSAcctColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into CDSAcct. After this call IsCDSAcctNull returns True until some other
        ''' value is assigned to the cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCDSAcctNull()
            Me(Me.tableTELVORALocalDivClaim.CDSAcctColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Every Is…Null member in this class delegates to the base IsNull and differs only in the
        ''' column it takes from the cached table. A new nullable column therefore needs a matching
        ''' pair written in the same shape.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOSStatusNull() As Boolean
            ' Passing the DataColumn object instead of a column name skips the by-name lookup that
            ' the string overload of IsNull performs.
            Return Me.IsNull(Me.tableTELVORALocalDivClaim.OSStatusColumn)
        End Function
        
        ''' <summary>
        ''' Worked case: a row loaded with OSStatus "A" is Unchanged. This call makes the current
        ''' value DBNull and the row Modified, and RejectChanges would bring "A" back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOSStatusNull()
            Me(Me.tableTELVORALocalDivClaim.OSStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Distinguishes an empty NomsChrg cell from any stored value, including zero or empty
        ''' text, which a typed read cannot tell apart from a missing one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNomsChrgNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivClaim.NomsChrgColumn)
        End Function
        
        ''' <summary>
        ''' On a Detached row, one created but not yet added to its table, the write still succeeds.
        ''' RowState stays Detached until the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNomsChrgNull()
            Me(Me.tableTELVORALocalDivClaim.NomsChrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' If the row has been deleted, its current version no longer exists. This test then throws
        ''' DeletedRowInaccessibleException rather than returning True or False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBankChrgNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivClaim.BankChrgColumn)
        End Function
        
        ''' <summary>
        ''' Assigning through the indexer raises the table's ColumnChanging and ColumnChanged
        ''' events, and handlers on them see DBNull as the proposed value for BankChrg.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBankChrgNull()
            Me(Me.tableTELVORALocalDivClaim.BankChrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Amount and NAmount are separate columns with separate null tests, so one can be DBNull
        ''' while the other holds a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivClaim.AmountColumn)
        End Function
        
        ''' <summary>
        ''' Called between BeginEdit and EndEdit, the null is only proposed. CancelEdit discards it
        ''' and the earlier Amount remains.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmountNull()
            Me(Me.tableTELVORALocalDivClaim.AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same null test applied to VoucherNo. The result reflects only this column, not whether
        ''' the row as a whole is complete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVoucherNoNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivClaim.VoucherNoColumn)
        End Function
        
        ''' <summary>
        ''' Clears VoucherNo. Any column constraint that rejects DBNull surfaces here as an
        ''' exception, not later.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVoucherNoNull()
            Me(Me.tableTELVORALocalDivClaim.VoucherNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks LettRefNo for DBNull. A cell holding an empty string is not null and returns
        ''' False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLettRefNoNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivClaim.LettRefNoColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in LettRefNo, which is distinct from writing an empty string:
        ''' IsLettRefNoNull will report True only for the DBNull written here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLettRefNoNull()
            Me(Me.tableTELVORALocalDivClaim.LettRefNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The C-prefixed columns (CBankCode, CBankBranch, CChqNo, CTerritory, CUnClaimChq) each
        ''' have their own pair. Clearing one leaves the others and their N-prefixed counterparts
        ''' untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCBankCodeNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivClaim.CBankCodeColumn)
        End Function
        
        ''' <summary>
        ''' Clears CBankCode only. If CBankBranch or CChqNo should be cleared with it, the caller
        ''' must call their setters as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCBankCodeNull()
            Me(Me.tableTELVORALocalDivClaim.CBankCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for CBankBranch, evaluated on the default row version like the other tests in
        ''' this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCBankBranchNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivClaim.CBankBranchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCBankBranchNull()
            Me(Me.tableTELVORALocalDivClaim.CBankBranchColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for CChqNo. A stored zero or empty value returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCChqNoNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivClaim.CChqNoColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to CChqNo and raises the column-change events for that column only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCChqNoNull()
            Me(Me.tableTELVORALocalDivClaim.CChqNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for CTerritory, independent of NTerritory.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCTerritoryNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivClaim.CTerritoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCTerritoryNull()
            Me(Me.tableTELVORALocalDivClaim.CTerritoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for CUnClaimChq. It has no N-prefixed counterpart among these members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCUnClaimChqNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivClaim.CUnClaimChqColumn)
        End Function
        
        ''' <summary>
        ''' Clears CUnClaimChq. On an Unchanged row this marks the row Modified, so a later update
        ''' treats it as changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCUnClaimChqNull()
            Me(Me.tableTELVORALocalDivClaim.CUnClaimChqColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The N-prefixed group (NBankCode, NBankBranch, NChqNo, NTerritory, NAmount) mirrors the
        ''' C-prefixed columns with separate cells and separate null tests.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNBankCodeNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivClaim.NBankCodeColumn)
        End Function
        
        ''' <summary>
        ''' Clears NBankCode without touching CBankCode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNBankCodeNull()
            Me(Me.tableTELVORALocalDivClaim.NBankCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for NBankBranch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNBankBranchNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivClaim.NBankBranchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNBankBranchNull()
            Me(Me.tableTELVORALocalDivClaim.NBankBranchColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for NChqNo. If the row is deleted it throws instead of answering, as the other
        ''' tests do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNChqNoNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivClaim.NChqNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNChqNoNull()
            Me(Me.tableTELVORALocalDivClaim.NChqNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for NTerritory.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNTerritoryNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivClaim.NTerritoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNTerritoryNull()
            Me(Me.tableTELVORALocalDivClaim.NTerritoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for NAmount, independent of Amount.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNAmountNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivClaim.NAmountColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to NAmount; RejectChanges restores the last accepted value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNAmountNull()
            Me(Me.tableTELVORALocalDivClaim.NAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' TaxPrinted, PaytPrinted and LettPrinted each have a null test that reports only DBNull.
        ''' A stored value of any kind, even one that reads as false or empty, makes it return
        ''' False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTaxPrintedNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivClaim.TaxPrintedColumn)
        End Function
        
        ''' <summary>
        ''' Clears TaxPrinted, which is different from storing a value that marks it as not printed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTaxPrintedNull()
            Me(Me.tableTELVORALocalDivClaim.TaxPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for PaytPrinted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPaytPrintedNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivClaim.PaytPrintedColumn)
        End Function
        
        ''' <summary>
        ''' Clears PaytPrinted and raises the change events for that column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPaytPrintedNull()
            Me(Me.tableTELVORALocalDivClaim.PaytPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for LettPrinted, the last column that has a pair in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLettPrintedNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivClaim.LettPrintedColumn)
        End Function
        
        ''' <summary>
        ''' Clears LettPrinted. As with every setter here, a column that forbids nulls throws
        ''' NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLettPrintedNull()
            Me(Me.tableTELVORALocalDivClaim.LettPrintedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaEQTHandlingFeeCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table captured once in the constructor. Each property indexes cells through its
        ''' column objects, so it must be set before any property is read or written.
        ''' </summary>
        Private tableaaEQTHandlingFeeCalsavo As aaEQTHandlingFeeCalsavoDataTable
        
        ''' <summary>
        ''' Friend restricts construction to this assembly. The DataRowBuilder comes from the
        ''' DataTable when it builds a row, so rows are obtained through the table, not through New
        ''' from outside.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is only available after MyBase.New(rb) has attached the row, so this cast
            ' must follow it. A builder from a table of another type makes the cast throw
            ' InvalidCastException.
            Me.tableaaEQTHandlingFeeCalsavo = CType(Me.Table,aaEQTHandlingFeeCalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' None of this class's getters catch a failed cast, so reading a DBNull cell raises the
        ''' cast error straight from CType. DeclareDate and PayDate further down wrap that error
        ''' instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveDate() As Date
            Get
                ' CType unboxes the stored Date. The result carries a time part, so comparisons
                ' with a calendar day may need .Date.
                Return CType(Me(Me.tableaaEQTHandlingFeeCalsavo.EffectiveDateColumn),Date)
            End Get
            Set
                ' The value is boxed and handed to the indexer. If the column's DataType cannot
                ' accept it, the indexer throws ArgumentException.
                Me(Me.tableaaEQTHandlingFeeCalsavo.EffectiveDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the text exactly as stored, with no trimming or case change, so padded values
        ''' keep their padding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qExchgCode() As String
            Get
                Return CType(Me(Me.tableaaEQTHandlingFeeCalsavo.qExchgCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaEQTHandlingFeeCalsavo.qExchgCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same plain string read for qFundCode. An empty string and DBNull are different here:
        ''' only DBNull makes the cast fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableaaEQTHandlingFeeCalsavo.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaEQTHandlingFeeCalsavo.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String getter and setter for qTrnCode, following the same pattern as the other
        ''' q-prefixed members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tableaaEQTHandlingFeeCalsavo.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaEQTHandlingFeeCalsavo.qTrnCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String access for qCountryID. No validation happens in the row; only column constraints
        ''' apply on set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Return CType(Me(Me.tableaaEQTHandlingFeeCalsavo.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableaaEQTHandlingFeeCalsavo.qCountryIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String access for IncorporationNo with no format checks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncorporationNo() As String
            Get
                Return CType(Me(Me.tableaaEQTHandlingFeeCalsavo.IncorporationNoColumn),String)
            End Get
            Set
                Me(Me.tableaaEQTHandlingFeeCalsavo.IncorporationNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as String while LocalSST beside it is Double. Arithmetic on the fee needs an
        ''' explicit numeric parse by the caller, and non-numeric text only fails at that point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalHandlingFee() As String
            Get
                Return CType(Me(Me.tableaaEQTHandlingFeeCalsavo.LocalHandlingFeeColumn),String)
            End Get
            Set
                Me(Me.tableaaEQTHandlingFeeCalsavo.LocalHandlingFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double is binary floating point, so a value such as 0.1 is not stored exactly. Round
        ''' before display or compare with a tolerance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalSST() As Double
            Get
                ' CType to Double uses the Visual Basic conversion rules, so a boxed value of
                ' another numeric type stored in the cell is converted rather than rejected.
                Return CType(Me(Me.tableaaEQTHandlingFeeCalsavo.LocalSSTColumn),Double)
            End Get
            Set
                Me(Me.tableaaEQTHandlingFeeCalsavo.LocalSSTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String counterpart to LocalHandlingFee for the foreign side, with the same need to parse
        ''' before calculating.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ForeignHandlingFee() As String
            Get
                Return CType(Me(Me.tableaaEQTHandlingFeeCalsavo.ForeignHandlingFeeColumn),String)
            End Get
            Set
                Me(Me.tableaaEQTHandlingFeeCalsavo.ForeignHandlingFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double counterpart to LocalSST for the foreign side, subject to the same rounding
        ''' behaviour.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ForeignSST() As Double
            Get
                Return CType(Me(Me.tableaaEQTHandlingFeeCalsavo.ForeignSSTColumn),Double)
            End Get
            Set
                Me(Me.tableaaEQTHandlingFeeCalsavo.ForeignSSTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ForeignCurrency is stored as plain text and is not checked against any list in this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ForeignCurrency() As String
            Get
                Return CType(Me(Me.tableaaEQTHandlingFeeCalsavo.ForeignCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableaaEQTHandlingFeeCalsavo.ForeignCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Who entered the row, read and written as text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaEQTHandlingFeeCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaEQTHandlingFeeCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInDate includes a time of day when one was stored, and a DBNull cell fails the cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaEQTHandlingFeeCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaEQTHandlingFeeCalsavo.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaEqtFreezeTrnLogRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table for this row class; the property accessors below use its column
        ''' objects.
        ''' </summary>
        Private tableaaEqtFreezeTrnLog As aaEqtFreezeTrnLogDataTable
        
        ''' <summary>
        ''' Same construction contract as the row class above: the builder comes from the owning
        ''' table and the typed table is cached right after the base constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' A table that is not an aaEqtFreezeTrnLogDataTable makes this cast throw, so a
            ' successful construction guarantees the column accessors below resolve.
            Me.tableaaEqtFreezeTrnLog = CType(Me.Table,aaEqtFreezeTrnLogDataTable)
        End Sub
        
        ''' <summary>
        ''' Integer read by unboxing the stored value. A DBNull cell makes the cast fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property F_ID() As Integer
            Get
                Return CType(Me(Me.tableaaEqtFreezeTrnLog.F_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableaaEqtFreezeTrnLog.F_IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qFundCode here belongs to this table's column, separate from the column of the same name
        ''' in aaEQTHandlingFeeCalsavoRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableaaEqtFreezeTrnLog.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaEqtFreezeTrnLog.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string access to qStockCode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableaaEqtFreezeTrnLog.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaEqtFreezeTrnLog.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps exact decimal fractions, unlike the Double tax values in the previous
        ''' class, so summing FreezeUnit across rows does not drift.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FreezeUnit() As Decimal
            Get
                Return CType(Me(Me.tableaaEqtFreezeTrnLog.FreezeUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaEqtFreezeTrnLog.FreezeUnitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date access to ActionDate, with no null handling in the getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ActionDate() As Date
            Get
                Return CType(Me(Me.tableaaEqtFreezeTrnLog.ActionDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaEqtFreezeTrnLog.ActionDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FreezeType is free text at this level; any allowed values are enforced outside this row
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FreezeType() As String
            Get
                Return CType(Me(Me.tableaaEqtFreezeTrnLog.FreezeTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaEqtFreezeTrnLog.FreezeTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Spelled KeyinDate, cased differently from KeyInDate in aaEQTHandlingFeeCalsavoRow.
        ''' Visual Basic ignores identifier case, so either spelling binds to this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyinDate() As Date
            Get
                Return CType(Me(Me.tableaaEqtFreezeTrnLog.KeyinDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaEqtFreezeTrnLog.KeyinDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text of who entered the freeze record, read and written directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaEqtFreezeTrnLog.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaEqtFreezeTrnLog.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BoEqtEvtDecTmpRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Builds the row from the table's builder and caches the typed table in
        ''' tableBoEqtEvtDecTmp, which all properties here read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoEqtEvtDecTmp = CType(Me.Table,BoEqtEvtDecTmpDataTable)
        End Sub
        
        ''' <summary>
        ''' qEvtID getter has no null guard, so a DBNull cell raises the raw cast error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEvtID() As String
            Get
                Return CType(Me(Me.tableBoEqtEvtDecTmp.qEvtIDColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtEvtDecTmp.qEvtIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String access to qStockCode for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableBoEqtEvtDecTmp.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtEvtDecTmp.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExDate, like the members above it, lets a failed cast escape unwrapped, unlike the two
        ''' date properties that follow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExDate() As Date
            Get
                Return CType(Me(Me.tableBoEqtEvtDecTmp.ExDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoEqtEvtDecTmp.ExDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a DBNull DeclareDate raises StrongTypingException, whose message names the
        ''' column and table, and the original cast error is kept as the InnerException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DeclareDate() As Date
            Get
                ' Only InvalidCastException is caught. Any other exception from the indexer, such
                ' as reading a deleted row, passes through unchanged.
                Try 
                    Return CType(Me(Me.tableBoEqtEvtDecTmp.DeclareDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException derives from DataException, so callers that catch
                    ' DataException also catch this.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclareDate' in table 'BoEqtEvtDecTmp' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a Date only. To store a missing declare date, a caller writes
                ' DBNull through the row indexer, as the Set…Null pattern earlier in this document
                ' does.
                Me(Me.tableBoEqtEvtDecTmp.DeclareDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PayDate follows the same guarded read as DeclareDate: a failed cast becomes a
        ''' StrongTypingException naming PayDate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayDate() As Date
            Get
                ' The Try covers only the cast of the cell. The message reports DBNull for any
                ' InvalidCastException raised here.
                Try 
                    Return CType(Me(Me.tableBoEqtEvtDecTmp.PayDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayDate' in table 'BoEqtEvtDecTmp' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a Date overwrites any DBNull in PayDate, after which the guarded
                ' getter returns that date.
                Me(Me.tableBoEqtEvtDecTmp.PayDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
