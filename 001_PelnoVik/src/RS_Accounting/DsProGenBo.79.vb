' Typed row classes expose columns of DataSet tables as typed members, and each member reads or
' writes the DataRow indexer using the DataColumn object held by the row's owning typed table. The
' first class gives a null test and a null setter for each of its columns: IsXNull asks
' DataRow.IsNull, and SetXNull stores System.Convert.DBNull, so a later IsXNull on that column
' returns True until a real value is written. The other two row classes cast their owning table to
' its typed form in the constructor and use that cached table in every property. Getters cast the
' stored Object to the declared type. In spTransferFXGainsRow a failed cast, such as on DBNull, is
' rethrown as StrongTypingException naming the column and table, while
' aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow lets the InvalidCastException through.
' Setters write straight into the row, so the usual DataRow change tracking and column events
' apply.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailRow
        Inherits DataRow
        
        ''' <summary>
        ''' Check this before reading the column through a typed accessor. IsNull tests the stored
        ''' value without converting it, so it never fails the way a typed cast on DBNull does.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_SingleIssueNull() As Boolean
            ' The DataColumn comes from the typed table cached on the row, so the test goes by
            ' column object rather than by name.
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SingleIssueColumn)
        End Function
        
        ''' <summary>
        ''' This setter pairs with IsBND_SingleIssueNull. After this call that test returns True
        ''' until a non-null value is assigned to the same column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_SingleIssueNull()
            ' System.Convert.DBNull is DBNull.Value, and writing it through the indexer marks the
            ' field null. The write raises the column-changing events and moves an unchanged row
            ' to RowState Modified. Whether the column accepts it depends on its AllowDBNull
            ' setting.
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SingleIssueColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The null flags of different columns are independent: clearing this one leaves
        ''' single-issue, coupon and every other column as they were.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_FrequencyNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_FrequencyColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_FrequencyNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_FrequencyColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull and zero are different values to IsNull. A coupon stored as 0 makes this return
        ''' False, and only a cleared or never-filled field returns True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_CouponNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CouponColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_CouponNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CouponColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The maturity date column is separate from BND_MaturityDate4NCD further down. Each has
        ''' its own test and clear, and neither call touches the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_MaturityDateNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_MaturityDateNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_ExcelBasisNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_ExcelBasisColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_ExcelBasisNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_ExcelBasisColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_HolBasisNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_HolBasisColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_HolBasisNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_HolBasisColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like the coupon test, this looks for DBNull only, so a stored zero spread counts as a
        ''' value and returns False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_SpreadNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpreadColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_SpreadNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpreadColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' BND_LCDAdj, BND_NCDAdj, BND_LCD and BND_NCD are four distinct columns. Clearing the
        ''' adjustment does not clear BND_LCD, so code that treats them as a set must call each
        ''' setter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_LCDAdjNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDAdjColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_LCDAdjNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDAdjColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_NCDAdjNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDAdjColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_NCDAdjNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDAdjColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_LCDNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_LCDNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For a row where BND_NCD was cleared with SetBND_NCDNull but BND_NCDAdj still holds a
        ''' value, this returns True while IsBND_NCDAdjNull returns False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_NCDNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_NCDNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This tests the BND_MaturityDate4NCD column only. A row with BND_MaturityDate filled and
        ''' this column DBNull gives False from IsBND_MaturityDateNull and True here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_MaturityDate4NCDNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDate4NCDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_MaturityDate4NCDNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDate4NCDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_qBondTypeNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_qBondTypeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_qBondTypeNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_qBondTypeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_SpecialValuationNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpecialValuationColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_SpecialValuationNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpecialValuationColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The credit score test covers DBNull alone, so any stored score, including zero, makes it
        ''' return False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_CreditScoreNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CreditScoreColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_CreditScoreNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CreditScoreColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_TermNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_TermColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_TermNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_TermColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For the secured flag, this test separates "not set" from any stored value, including a
        ''' false or zero one, which IsNull treats as present.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_SecuredFlagNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SecuredFlagColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_SecuredFlagNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SecuredFlagColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null tests exist on this one row for BND_, EQT_ and CSH_ columns alike. A row may hold
        ''' values in any mix of them, and each test reads only its own column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEQT_PaidUpCapitalNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.EQT_PaidUpCapitalColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEQT_PaidUpCapitalNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.EQT_PaidUpCapitalColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEQT_UnitTrustNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.EQT_UnitTrustColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEQT_UnitTrustNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.EQT_UnitTrustColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' CSH_qCPCode belongs to this row's table and is a different column from qCPCode in the
        ''' bank-account row class below, even though the names overlap.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCSH_qCPCodeNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_qCPCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCSH_qCPCodeNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_qCPCodeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCSH_qCshTypeNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_qCshTypeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCSH_qCshTypeNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_qCshTypeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCSH_ForeignBnkNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_ForeignBnkColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCSH_ForeignBnkNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_ForeignBnkColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This is the last test and clear pair of the class, and it follows the same rule: True
        ''' only while CSH_Basis holds DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCSH_BasisNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_BasisColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCSH_BasisNull()
            ' Because the clear writes through the indexer, calling it between BeginEdit and
            ' EndEdit keeps it as a proposed change. CancelEdit then restores the earlier value.
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_BasisColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow
        Inherits DataRow
        
        ''' <summary>
        ''' This field holds the owning table, cast once to its typed form, so each property can
        ''' name its DataColumn without a cast or a name lookup. It is assigned only in the
        ''' constructor.
        ''' </summary>
        Private tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable
        
        ''' <summary>
        ''' Rows get a DataRowBuilder only through the table's own row creation, so this constructor
        ''' is Friend and callers obtain rows from the table, not with New.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor must run first because it binds the row to its table. Only
            ' after that does Me.Table return something to cast.
            MyBase.New(rb)
            ' CType throws InvalidCastException if the row's table is not this typed table type,
            ' so a row of this class can't end up attached to some other DataTable.
            Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo = CType(Me.Table,aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' These getters have no Try/Catch, unlike spTransferFXGainsRow. Reading a DBNull field
        ''' gives the InvalidCastException from CType, not a StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                ' CType to String fails on DBNull, and this class has no IsXNull helper. When a
                ' column may be empty, test it with Me.IsNull and the table's column object before
                ' reading.
                Return CType(Me(Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo.qBankAccNoColumn),String)
            End Get
            Set
                ' The setter passes the value to the DataRow indexer as given. Any conversion to
                ' the column's DataType and any constraint check happen inside DataRow.
                Me(Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo.qBankAccNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qFundCode also appears in spTransferFXGainsRow, but each class reads its own table's
        ''' column object, so the two are never mixed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo.qFundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other three properties, qCPCode reads and writes only through this row's cached
        ''' table, so it works on any row that table created.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo.qCPCodeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spTransferFXGainsRow
        Inherits DataRow
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The typed table is stored before any property can run, and every getter, setter and
            ' null helper below goes through it.
            Me.tablespTransferFXGains = CType(Me.Table,spTransferFXGainsDataTable)
        End Sub
        
        ''' <summary>
        ''' The getter turns a failed Date cast, typically caused by DBNull, into a
        ''' StrongTypingException that names the column and table, and keeps the
        ''' InvalidCastException as InnerException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TBDate() As Date
            Get
                Try 
                    ' For a row loaded with TBDate as DBNull, IsTBDateNull returns True and
                    ' reading this property throws StrongTypingException. Once a Date is assigned,
                    ' IsTBDateNull returns False and the read succeeds.
                    Return CType(Me(Me.tablespTransferFXGains.TBDateColumn),Date)
                Catch e As InvalidCastException
                    ' The message text is fixed, and the inner exception e carries the original
                    ' cast failure.
                    Throw New StrongTypingException("The value for column 'TBDate' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                ' Date is a value type, so assigning Nothing here stores the minimum Date value,
                ' not DBNull. Use SetTBDateNull to clear the column.
                Me(Me.tablespTransferFXGains.TBDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    ' A DBNull fund code fails the String cast and surfaces as
                    ' StrongTypingException, so check IsqFundCodeNull first when the value may be
                    ' absent.
                    Return CType(Me(Me.tablespTransferFXGains.qFundCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qFundCode' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespTransferFXGains.qFundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Try 
                    ' Currency code follows the same rule: a filled value reads back unchanged,
                    ' and DBNull reads as StrongTypingException.
                    Return CType(Me(Me.tablespTransferFXGains.qCurrencyCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qCurrencyCode' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespTransferFXGains.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Debit and credit accounts are separate columns. A row with DebitGL set and CreditGL
        ''' DBNull reads DebitGL fine and throws only when CreditGL is read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebitGL() As String
            Get
                Try 
                    Return CType(Me(Me.tablespTransferFXGains.DebitGLColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DebitGL' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespTransferFXGains.DebitGLColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditGL() As String
            Get
                Try 
                    Return CType(Me(Me.tablespTransferFXGains.CreditGLColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CreditGL' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespTransferFXGains.CreditGLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal, like Date, can't hold null. DBNull shows up only as StrongTypingException on
        ''' read, and assigning Nothing stores 0 rather than DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransferAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespTransferFXGains.TransferAmtColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TransferAmt' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespTransferFXGains.TransferAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A stored 0 reads back as 0 without error. Only DBNull, or a value that can't be cast to
        ''' Decimal, triggers the StrongTypingException path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitCheck() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespTransferFXGains.UnitCheckColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UnitCheck' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespTransferFXGains.UnitCheckColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This asset-account column is read independently of DebitGL. Either may be DBNull while
        ''' the other holds a value, and only the empty one throws on read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebitGLAssetAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tablespTransferFXGains.DebitGLAssetAccColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DebitGLAssetAcc' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespTransferFXGains.DebitGLAssetAccColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This follows the same pattern as DebitGLAssetAcc for the credit side: the cast is
        ''' wrapped, and the write goes straight into the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditGLAssetAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tablespTransferFXGains.CreditGLAssetAccColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CreditGLAssetAcc' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespTransferFXGains.CreditGLAssetAccColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Call this before reading TBDate. It returns True in the DBNull case, which is when the
        ''' TBDate getter would throw StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTBDateNull() As Boolean
            Return Me.IsNull(Me.tablespTransferFXGains.TBDateColumn)
        End Function
        
        ''' <summary>
        ''' This is the way to put TBDate back to DBNull, because the Date-typed setter cannot carry
        ''' a null.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTBDateNull()
            Me(Me.tablespTransferFXGains.TBDateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True while the fund code is DBNull, including for a fresh row whose column has
        ''' no default and was never assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            Return Me.IsNull(Me.tablespTransferFXGains.qFundCodeColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull rather than a string. The qFundCode getter will then throw
        ''' StrongTypingException until a new value is assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            Me(Me.tablespTransferFXGains.qFundCodeColumn) = System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
