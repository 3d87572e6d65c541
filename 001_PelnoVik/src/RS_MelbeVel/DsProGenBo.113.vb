' Strongly typed row classes nested in the DsProGenBo DataSet give named access to the columns of
' three tables. Each row keeps a reference to its own typed table. Every accessor indexes the row
' with a DataColumn object from that table, not with a column name string. The first row class
' holds paired IsXNull and SetXNull methods. The second exposes four String properties with no
' null helpers, and the third has typed properties whose getters turn cast failures into
' StrongTypingException. A reader should test a column's IsXNull before reading a property whose
' column may hold DBNull.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Xml.Serialization

Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Each IsXNull function here reports whether one column's current value is DBNull, and the
        ''' matching SetXNull writes Convert.DBNull into that same column. Passing the DataColumn
        ''' object instead of a name avoids a name lookup on every call. The pairs are independent,
        ''' so clearing BND_SingleIssue leaves every other column as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_SingleIssueNull() As Boolean
            ' DataRow.IsNull reads the row's default version, so on a row whose RowState is
            ' Deleted this throws DeletedRowInaccessibleException instead of returning a Boolean.
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SingleIssueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_SingleIssueNull()
            ' Assigning through the indexer runs the table's ColumnChanging and ColumnChanged
            ' events and the column's own checks. This write can therefore throw
            ' NoNullAllowedException if BND_SingleIssue has AllowDBNull set to False, or
            ' ReadOnlyException if the column is read-only.
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SingleIssueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_FrequencyNull() As Boolean
            ' Example: right after SetBND_FrequencyNull this returns True. Once any non-DBNull
            ' value is stored in BND_Frequency again, it returns False.
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_FrequencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_FrequencyNull()
            ' On a row in the Unchanged state, this write moves RowState to Modified. A later
            ' RejectChanges restores the value held before the call, while AcceptChanges makes
            ' DBNull the new original value.
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_FrequencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_CouponNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CouponColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_CouponNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CouponColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_MaturityDateNull() As Boolean
            ' A fresh row whose maturity date was never assigned holds the column's DefaultValue,
            ' which is DBNull unless the table sets another default. For such a row this returns
            ' True.
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_MaturityDateNull()
            ' If this runs between BeginEdit and EndEdit, the DBNull lands in the proposed
            ' version. IsBND_MaturityDateNull already sees it, because the default version during
            ' an edit is the proposed one, and CancelEdit drops it again.
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_ExcelBasisNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_ExcelBasisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_ExcelBasisNull()
            ' None of these setters accepts a replacement value. To give BND_ExcelBasis a real
            ' value again, the caller writes through the row's indexer with the same column, after
            ' which IsBND_ExcelBasisNull returns False.
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_ExcelBasisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_HolBasisNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_HolBasisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_HolBasisNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_HolBasisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_SpreadNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpreadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_SpreadNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpreadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_LCDAdjNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDAdjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_LCDAdjNull()
            ' Each SetXNull is a single indexer write and does not open its own BeginEdit. Calling
            ' several of them in sequence outside an edit raises the change events and column
            ' checks once per column, not once for the whole group.
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDAdjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_NCDAdjNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDAdjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_NCDAdjNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDAdjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_LCDNull() As Boolean
            ' IsBND_LCDNull looks only at BND_LCD, so a DBNull or non-null adjustment in
            ' BND_LCDAdj says nothing about this column. Test each column before reading it.
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_LCDNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_NCDNull() As Boolean
            ' DataRow.IsNull(DataColumn) throws ArgumentException when given a column from a
            ' different table. Taking the column from the row's table field keeps each helper tied
            ' to the row's own table.
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_NCDNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_MaturityDate4NCDNull() As Boolean
            ' BND_MaturityDate4NCD is a different column from BND_MaturityDate. Nulling one
            ' through its setter leaves the other's value and null state unchanged.
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDate4NCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_MaturityDate4NCDNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDate4NCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_qBondTypeNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_qBondTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_qBondTypeNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_qBondTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_SpecialValuationNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpecialValuationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_SpecialValuationNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpecialValuationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_CreditScoreNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CreditScoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_CreditScoreNull()
            ' This only separates DBNull from a stored value. A stored score of 0 is a value, so
            ' the result is False.
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CreditScoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_TermNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_TermColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_TermNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_TermColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_SecuredFlagNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SecuredFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_SecuredFlagNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SecuredFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEQT_PaidUpCapitalNull() As Boolean
            ' From here the pairs cover columns prefixed EQT_ and then CSH_ instead of BND_. The
            ' mechanics stay the same: a DBNull test on read and a DBNull write on set.
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.EQT_PaidUpCapitalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEQT_PaidUpCapitalNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.EQT_PaidUpCapitalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEQT_UnitTrustNull() As Boolean
            ' A row can hold a value in EQT_UnitTrust and DBNull in EQT_PaidUpCapital, or the
            ' reverse. Each pair reports and clears only its own column.
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.EQT_UnitTrustColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEQT_UnitTrustNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.EQT_UnitTrustColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCSH_qCPCodeNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_qCPCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCSH_qCPCodeNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_qCPCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCSH_qCshTypeNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_qCshTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCSH_qCshTypeNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_qCshTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCSH_ForeignBnkNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_ForeignBnkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCSH_ForeignBnkNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_ForeignBnkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCSH_BasisNull() As Boolean
            ' CSH_Basis is separate from BND_ExcelBasis and BND_HolBasis. Clearing one of these
            ' basis columns leaves the others readable.
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_BasisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCSH_BasisNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_BasisColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Row for the aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo table with four String columns. Each
        ''' property reads and writes its column directly. A DBNull value makes the getter throw, so
        ''' code that may meet missing values has to test the column with the row's IsNull first.
        ''' </summary>
        Private tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable
        
        ''' <summary>
        ''' The constructor is Friend, so rows come from the table's own row-creation path, which
        ''' supplies the DataRowBuilder. Outside code gets rows from the table instead of calling
        ''' New.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is the untyped DataTable. Casting it once here lets every property reach
            ' the typed column objects without a cast on each access. The cast throws
            ' InvalidCastException if the row was built for a table of another type.
            Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo = CType(Me.Table,aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                ' Example: a cell holding a String returns it unchanged. With Option Strict Off,
                ' CType also converts a non-String value such as a boxed Integer 42 into "42"
                ' instead of failing.
                Return CType(Me(Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo.qBankAccNoColumn),String)
            End Get
            Set
                ' The setter hands the value straight to the column. If the column has a
                ' MaxLength, a longer string is rejected here with an exception from the column,
                ' not later on save.
                Me(Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                ' qFundCode and qCurrencyCode read the same way on spTransferFXGainsRow, but here
                ' a DBNull surfaces as a raw InvalidCastException rather than a
                ' StrongTypingException. A Catch written for one row type does not cover the
                ' other.
                Return CType(Me(Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Every accessor below reads this field, so it must be set before any property is
            ' used. MyBase.New has to run first, because Me.Table is only available once the base
            ' row is attached to its builder's table.
            Me.tablespTransferFXGains = CType(Me.Table,spTransferFXGainsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TBDate() As Date
            Get
                ' The Try covers only the cast. A boxed Date comes back as-is, while DBNull cannot
                ' be cast to Date and raises InvalidCastException, which the Catch rewraps.
                Try 
                    Return CType(Me(Me.tablespTransferFXGains.TBDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The new exception keeps the InvalidCastException as its InnerException, so
                    ' the original cast detail is still there for logging or debugging.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TBDate' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Date value type cannot express DBNull through this property. To clear the
                ' column, call SetTBDateNull instead.
                Me(Me.tablespTransferFXGains.TBDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespTransferFXGains.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespTransferFXGains.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespTransferFXGains.qCurrencyCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCurrencyCode' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespTransferFXGains.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebitGL() As String
            Get
                Try 
                    ' DebitGL and CreditGL are independent columns. Each getter fails only on its
                    ' own column's DBNull, so a row with a debit GL and no credit GL can still
                    ' read DebitGL.
                    Return CType(Me(Me.tablespTransferFXGains.DebitGLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DebitGL' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespTransferFXGains.DebitGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditGL() As String
            Get
                Try 
                    Return CType(Me(Me.tablespTransferFXGains.CreditGLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditGL' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespTransferFXGains.CreditGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransferAmt() As Decimal
            Get
                Try 
                    ' Example: a stored Decimal 1250.50 returns 1250.50. With Option Strict Off, a
                    ' boxed Double 0.1 is converted to Decimal 0.1 by CType instead of failing, so
                    ' only DBNull or a non-numeric value reaches the Catch.
                    Return CType(Me(Me.tablespTransferFXGains.TransferAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransferAmt' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Decimal is boxed and passed to the column. The column converts it to its
                ' DataType if they differ, or throws ArgumentException when it cannot.
                Me(Me.tablespTransferFXGains.TransferAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitCheck() As Decimal
            Get
                Try 
                    ' The getter does no arithmetic on the value. It returns the stored number
                    ' as-is and follows the same cast-and-rewrap path as TransferAmt.
                    Return CType(Me(Me.tablespTransferFXGains.UnitCheckColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitCheck' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespTransferFXGains.UnitCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebitGLAssetAcc() As String
            Get
                Try 
                    ' DebitGLAssetAcc and CreditGLAssetAcc are columns of their own, apart from
                    ' DebitGL and CreditGL. Each of the four strings must be tested and filled
                    ' separately.
                    Return CType(Me(Me.tablespTransferFXGains.DebitGLAssetAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DebitGLAssetAcc' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespTransferFXGains.DebitGLAssetAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditGLAssetAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tablespTransferFXGains.CreditGLAssetAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditGLAssetAcc' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespTransferFXGains.CreditGLAssetAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTBDateNull() As Boolean
            ' Testing this before reading TBDate lets a caller branch without a Try. When it
            ' returns True, the TBDate getter would throw StrongTypingException.
            Return Me.IsNull(Me.tablespTransferFXGains.TBDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTBDateNull()
            ' After this call, IsTBDateNull returns True and the TBDate getter throws. Assigning
            ' any Date through the TBDate setter reverses both.
            Me(Me.tablespTransferFXGains.TBDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            ' This checks the same column the qFundCode property reads. A True result means that
            ' getter would throw StrongTypingException for this row.
            Return Me.IsNull(Me.tablespTransferFXGains.qFundCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            ' Writing DBNull here raises the column change events like any other assignment. A
            ' ColumnChanging or ColumnChanged handler sees e.ProposedValue as DBNull.
            Me(Me.tablespTransferFXGains.qFundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
